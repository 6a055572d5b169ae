' Builds and prints a VAT summary of sales documents for a date range, a terminal selection and,
' optionally, one shift. GenerarDatos loads the matching document headers ordered by date and
' number. It walks them day by day, grouped by series, and adds to TablaGeneral one row per VAT
' rate per group, with base, tax, document count and the first-to-last document numbers. A second
' pass over every loaded row fills TablaIva with per-rate totals for the whole range, and both
' tables are bound to the listing. ImprimirListado reads the same two instance fields to write a
' fixed-width text report, so GenerarDatos has to run first on the same instance.
Imports CapaDatos
Imports Traducs.Traducs

Partial Public Class SalesReports3
    ''' <summary>
    ''' Report on top of ParameterListing that overrides GenerarDatos to fill its two tables and
    ''' ImprimirListado to print them; the loaded rows and both result tables are instance fields
    ''' shared by the two steps.
    ''' </summary>
    Public Class VatSummaryReport2
        Inherits ParameterListing
        ''' <summary>
        ''' Document headers matching the filter, filled by Ta.FillMasivo and read by both
        ''' aggregation passes in GenerarDatos.
        ''' </summary>
        Private DsTrabajo As New CapaDatos.DsDocumentos.Documentos_CabeceraDataTable
        ''' <summary>
        ''' Per day, per series group, per VAT rate rows in the order they are produced;
        ''' ImprimirListado depends on that day order to print each date once.
        ''' </summary>
        Private TablaGeneral As New DsInformes.GeneralDataTable
        ''' <summary>
        ''' Whole-range totals per VAT rate, bound as the ResumenIva sublisting and printed after
        ''' the daily lines.
        ''' </summary>
        Private TablaIva As New DsInformes.IvaDataTable


        ''' <summary>
        ''' Filters and loads documents, lists the distinct days, builds TablaGeneral day by day,
        ''' then rebuilds the rate vectors over all rows for TablaIva. Rows of Tipo 3 are excluded
        ''' by every filter branch.
        ''' </summary>
        Protected Overrides Sub GenerarDatos()

            Dim Fila As DsDocumentos.Documentos_CabeceraRow

            Dim Filtro As String = ""
            ' CampoRef chooses which date column drives the filter, the load order and the per-day
            ' Select below, so all three always use the same column.
            Dim OpcionLeerRef As PrintMode = CType(ParametroSQL("LeerDocumentosPorFecha"), PrintMode)
            Dim CampoRef As String
            If OpcionLeerRef = PrintMode.Normal Then
                CampoRef = "Fecha"
            Else
                CampoRef = "Fecha_Sistema"
            End If

            ' ParametroSQL returns quoted literals (compared here as "'T'"), and its terminal and
            ' date values are concatenated straight into the filter text. Turno "'T'" means every
            ' shift, otherwise one shift is matched. If OpcionListar is none of T, L or G, Filtro
            ' stays "".
            If ParametroSQL("OpcionListar") = "'T'" Then
                If ParametroSQL("Turno") = "'T'" Then
                    Filtro = "Tipo <> 3 AND " & _
                            "Terminal >= " & ParametroSQL("TerminalInicial") & " AND " & _
                             "Terminal <= " & ParametroSQL("TerminalFinal") & " AND " & _
                             CampoRef & " >= " & ParametroSQL("FechaInicial") & " AND " & _
                             CampoRef & " <= " & ParametroSQL("FechaFinal")
                Else
                    Filtro = "Tipo <> 3 AND " & _
                            "Terminal >= " & ParametroSQL("TerminalInicial") & " AND " & _
                             "Terminal <= " & ParametroSQL("TerminalFinal") & " AND " & _
                             CampoRef & " >= " & ParametroSQL("FechaInicial") & " AND " & _
                             CampoRef & " <= " & ParametroSQL("FechaFinal") & " AND " & _
                             "Turno = " & ParametroSQL("Turno")
                End If
            End If


            If ParametroSQL("OpcionListar") = "'L'" Then
                ' For option L the terminal condition comes from FiltroLocalesTerminales over the
                ' terminal range, instead of a plain numeric range.
                Dim FiltroTerminales As String = TerminalMaintenanceValidator.FiltroLocalesTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "")

                ' An empty "()" result is swapped for a condition on terminal 0. Filtro is glued
                ' as "AND" & FiltroTerminales & "AND " with no spaces of its own, so the
                ' replacement carries its own leading and trailing spaces.
                If FiltroTerminales.Trim = "()" Then
                    FiltroTerminales = " (Terminal = 0) "
                End If

                If ParametroSQL("Turno") = "'T'" Then
                    Filtro = "Tipo <> 3 AND" & FiltroTerminales & "AND " & _
                             CampoRef & " >= " & ParametroSQL("FechaInicial") & " AND " & _
                             CampoRef & " <= " & ParametroSQL("FechaFinal")

                Else
                    Filtro = "Tipo <> 3 AND" & FiltroTerminales & "AND " & _
                            CampoRef & " >= " & ParametroSQL("FechaInicial") & " AND " & _
                            CampoRef & " <= " & ParametroSQL("FechaFinal") & " AND " & _
                            "Turno = " & ParametroSQL("Turno")

                End If
            End If

            If ParametroSQL("OpcionListar") = "'G'" Then
                ' Option G builds the terminal condition from GroupFilterBuilder over the same
                ' range, with the same empty-result handling and shift logic as option L.
                Dim FiltroTerminales As String = GroupFilterBuilder.ObtenerFiltroGrupoTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "")

                If FiltroTerminales.Trim = "()" Then
                    FiltroTerminales = " (Terminal = 0) "
                End If

                If ParametroSQL("Turno") = "'T'" Then
                    Filtro = "Tipo <> 3 AND" & FiltroTerminales & "AND " & _
                                  CampoRef & " >= " & ParametroSQL("FechaInicial") & " AND " & _
                                  CampoRef & " <= " & ParametroSQL("FechaFinal")
                Else
                    Filtro = "Tipo <> 3 AND" & FiltroTerminales & "AND " & _
                            CampoRef & " >= " & ParametroSQL("FechaInicial") & " AND " & _
                            CampoRef & " <= " & ParametroSQL("FechaFinal") & " AND " & _
                            "Turno = " & ParametroSQL("Turno")
                End If
            End If


            'Cargo todos los tickets 
            Ta.FillMasivo(DsTrabajo,
                          "*",
                          "Documentos_Cabecera",
                           Filtro, CampoRef & ",Numero", False, True, "")


            'Rellamos al dataset de informes con los resultados
            'COMPRUEBO LAS DIFERENTES FECHAS QUE HAY
            Dim ContadorDias As Integer = -1
            ' Sentinel earlier than any document date, so the first loaded row always starts a new
            ' day.
            Dim UltimoDia As Date = CDate("01/01/1500")
            Dim VectorFechas() As Date = Nothing

            ' Overwritten by each processed row, so every TablaGeneral row carries the terminal of
            ' the last document read before that row was flushed.
            Dim Terminales As Decimal = 0

            ' Builds VectorFechas in row order. Only consecutive repeats are merged, and the rows
            ' were loaded ordered by CampoRef, Numero. With no rows, ContadorDias stays -1 and the
            ' day loop below never runs.
            If OpcionLeerRef = PrintMode.Normal Then
                For Each Fila In DsTrabajo
                    If Fila.Fecha <> UltimoDia Then
                        UltimoDia = Fila.Fecha
                        ContadorDias = ContadorDias + 1
                        If ContadorDias = 0 Then
                            ' The array grows by one per new date. Example: rows dated 3, 3, 4
                            ' give VectorFechas = {3, 4} and ContadorDias = 1.
                            ReDim VectorFechas(0)
                        Else
                            ReDim Preserve VectorFechas(ContadorDias)
                        End If
                        VectorFechas(ContadorDias) = UltimoDia
                    End If
                Next
            Else
                For Each Fila In DsTrabajo
                    If Fila.Fecha_Sistema <> UltimoDia Then
                        UltimoDia = Fila.Fecha_Sistema
                        ContadorDias = ContadorDias + 1
                        If ContadorDias = 0 Then
                            ReDim VectorFechas(0)
                        Else
                            ReDim Preserve VectorFechas(ContadorDias)
                        End If
                        VectorFechas(ContadorDias) = UltimoDia
                    End If
                Next
            End If

            'FIN DE LA COMPROBACION

            Dim Cuenta As String = ""
            ' Per-group state: CuentaSuper holds the group's first document number, Cuenta the
            ' latest one read, TicketsCuenta the number of documents read since the last flush.
            Dim CuentaSuper As String = ""
            Dim TicketsCuenta As Integer = 0
            Dim NumerosTickets As String = ""
            ' Index of the slot in the four parallel vectors that a rate is accumulated into.
            Dim EncontradoIva As Integer

            ' Slot j holds one VAT rate, its summed base, its summed tax and whether any amount
            ' landed there, so a group can hold up to 100 distinct rates.
            Dim VectorIvas(99) As Decimal
            Dim VectorBases(99) As Decimal
            Dim VectorCuotas(99) As Decimal
            Dim VectorHayImporte(99) As Boolean

            ' Row id for TablaGeneral, incremented across all days and groups and never reset, so
            ' ids run 1 to n in output order.
            Dim ContadorL As Integer = 0
            Dim TotalDocumento As Decimal = 0

            ' The group's document count is written only on the first row a flush emits and 0 on
            ' the rest. Summing this column therefore counts each document once.
            Dim ContadorLinesDev As Integer = 0

            Dim SerieCuenta As String = ""

            ' Runs once per distinct day; with no loaded rows ContadorDias is -1 and the loop body
            ' never runs.
            For i As Integer = 0 To ContadorDias

                NumerosTickets = ""
                TicketsCuenta = 0
                CuentaSuper = ""
                SerieCuenta = ""

                ' Rows of the day are sorted by Serie, so each series' documents are contiguous
                ' and a change of Serie marks the end of a group.
                For Each Fila In DsTrabajo.Select(CampoRef & " = " & CapaUtil.zSQL.FechaMem(VectorFechas(i)), "Serie")
                    TotalDocumento = TotalDocumento + Fila.Total_Documento
                    ' Closes the previous series group before this row is counted. SerieCuenta is
                    ' "" on the day's first row, so no flush happens there. Example: series A, A,
                    ' B flushes group A when the first B row arrives.
                    If SerieCuenta <> "" And SerieCuenta <> Fila.Serie Then
                        ' NumerosTickets already holds the group's first number, so this yields
                        ' "first-last", for example "105-112".
                        NumerosTickets = NumerosTickets & "-" & Cuenta
                        ContadorLinesDev = TicketsCuenta
                        For j As Integer = 0 To 99
                            If VectorHayImporte(j) Then
                                ContadorL = ContadorL + 1
                                TablaGeneral.AddGeneralRow(ContadorL, VectorFechas(i), VectorBases(j), VectorIvas(j), VectorCuotas(j), Terminales,
                                                     0, 0, 0, 0, 0, 0, ContadorLinesDev, 0, 0, 0, 0, NumerosTickets, CuentaSuper, Cuenta, SerieCuenta,
                                                     SerieCuenta, "", "", "", "", "")
                                ' Later rates of the same group get 0 so the document count is not
                                ' repeated.
                                ContadorLinesDev = 0
                            End If
                        Next
                        ' Slots are emptied so the next series starts its own rate breakdown.
                        For j As Integer = 0 To 99
                            VectorIvas(j) = 0
                            VectorBases(j) = 0
                            VectorCuotas(j) = 0
                            VectorHayImporte(j) = False
                        Next
                        NumerosTickets = ""
                        TicketsCuenta = 0
                        CuentaSuper = ""
                        ' Starts the running document total from the row that opened the new
                        ' group.
                        TotalDocumento = Fila.Total_Documento
                    End If

                    ' Each of the five base and rate pairs is merged on its own, and a pair with
                    ' zero base is skipped.
                    If Fila.Base1 <> 0 Then
                        EncontradoIva = 0
                        ' The search keeps EncontradoIva one past the last slot whose base is
                        ' nonzero until the rate is matched. Example: slots {21, 10} with rate 4
                        ' end at 2, a new slot, while rate 10 stops at 1.
                        For j As Integer = 0 To 99
                            If VectorIvas(j) = Fila.IVA1 Then
                                EncontradoIva = j
                                Exit For
                            Else
                                If VectorBases(j) <> 0 Then
                                    EncontradoIva = j + 1
                                End If
                            End If
                        Next
                        ' For a matched slot this rewrites the same rate; for a new slot it claims
                        ' the slot. A slot counts as used for later searches only while its summed
                        ' base is nonzero.
                        VectorIvas(EncontradoIva) = Fila.IVA1
                        VectorBases(EncontradoIva) += Fila.Base1
                        VectorCuotas(EncontradoIva) += Fila.Importe_IVA1
                        VectorHayImporte(EncontradoIva) = True
                    End If
                    ' Pairs 2 to 5 repeat the same search and accumulation, so a rate used by
                    ' several pairs of one document lands in a single slot.
                    If Fila.Base2 <> 0 Then
                        EncontradoIva = 0
                        For j As Integer = 0 To 99
                            If VectorIvas(j) = Fila.IVA2 Then
                                EncontradoIva = j
                                Exit For
                            Else
                                If VectorBases(j) <> 0 Then
                                    EncontradoIva = j + 1
                                End If
                            End If
                        Next
                        VectorIvas(EncontradoIva) = Fila.IVA2
                        VectorBases(EncontradoIva) += Fila.Base2
                        VectorCuotas(EncontradoIva) += Fila.Importe_IVA2
                        VectorHayImporte(EncontradoIva) = True
                    End If
                    If Fila.Base3 <> 0 Then
                        EncontradoIva = 0
                        For j As Integer = 0 To 99
                            If VectorIvas(j) = Fila.IVA3 Then
                                EncontradoIva = j
                                Exit For
                            Else
                                If VectorBases(j) <> 0 Then
                                    EncontradoIva = j + 1
                                End If
                            End If
                        Next
                        VectorIvas(EncontradoIva) = Fila.IVA3
                        VectorBases(EncontradoIva) += Fila.Base3
                        VectorCuotas(EncontradoIva) += Fila.Importe_IVA3
                        VectorHayImporte(EncontradoIva) = True
                    End If
                    If Fila.Base4 <> 0 Then
                        EncontradoIva = 0
                        For j As Integer = 0 To 99
                            If VectorIvas(j) = Fila.IVA4 Then
                                EncontradoIva = j
                                Exit For
                            Else
                                If VectorBases(j) <> 0 Then
                                    EncontradoIva = j + 1
                                End If
                            End If
                        Next
                        VectorIvas(EncontradoIva) = Fila.IVA4
                        VectorBases(EncontradoIva) += Fila.Base4
                        VectorCuotas(EncontradoIva) += Fila.Importe_IVA4
                        VectorHayImporte(EncontradoIva) = True
                    End If
                    If Fila.Base5 <> 0 Then
                        EncontradoIva = 0
                        For j As Integer = 0 To 99
                            If VectorIvas(j) = Fila.IVA5 Then
                                EncontradoIva = j
                                Exit For
                            Else
                                If VectorBases(j) <> 0 Then
                                    EncontradoIva = j + 1
                                End If
                            End If
                        Next
                        VectorIvas(EncontradoIva) = Fila.IVA5
                        VectorBases(EncontradoIva) += Fila.Base5
                        VectorCuotas(EncontradoIva) += Fila.Importe_IVA5

                        VectorHayImporte(EncontradoIva) = True
                    End If

                    ' These two are set only when empty, and emptied only at a flush, so they keep
                    ' the group's first document number.
                    If NumerosTickets = "" Then NumerosTickets = Fila.Numero_Documento
                    If CuentaSuper = "" Then CuentaSuper = Fila.Numero_Documento
                    TicketsCuenta = TicketsCuenta + 1
                    ' Overwritten on every row, so at a flush Cuenta, Terminales and SerieCuenta
                    ' describe the group's last document.
                    Cuenta = Fila.Numero_Documento
                    Terminales = Fila.Terminal
                    SerieCuenta = Fila.Serie
                Next
                ' Flushes the day's last series group, which no series change closed. This call
                ' passes "" in the column after SerieCuenta, where the series-change flush passes
                ' SerieCuenta a second time.
                NumerosTickets = NumerosTickets & "-" & Cuenta
                ContadorLinesDev = TicketsCuenta
                For j As Integer = 0 To 99
                    If VectorHayImporte(j) Then
                        ContadorL = ContadorL + 1
                        TablaGeneral.AddGeneralRow(ContadorL, VectorFechas(i), VectorBases(j), VectorIvas(j), VectorCuotas(j), Terminales,
                                             0, 0, 0, 0, 0, 0, ContadorLinesDev, 0, 0, 0, 0, NumerosTickets, CuentaSuper, Cuenta, SerieCuenta,
                                             "", "", "", "", "", "")
                        ContadorLinesDev = 0
                    End If
                Next


                ' Emptied so the next day starts with no rates carried over.
                For j As Integer = 0 To 99
                    VectorIvas(j) = 0
                    VectorBases(j) = 0
                    VectorCuotas(j) = 0
                    VectorHayImporte(j) = False
                Next
                TotalDocumento = 0

            Next

            ' The whole-range pass starts from empty slots.
            For j As Integer = 0 To 99
                VectorIvas(j) = 0
                VectorBases(j) = 0
                VectorCuotas(j) = 0
                VectorHayImporte(j) = False
            Next

            ' Ends as the terminal of the last loaded row and is stamped on every summary row; it
            ' stays 0 if nothing was loaded.
            Dim NumeroTerminalIva As Decimal = 0

            ' Rates take slots in first-seen order over the load order (CampoRef, Numero). The VAT
            ' breakdown is listed in that order, not sorted by rate.
            For Each Fila In DsTrabajo.Rows

                ' Same slot search as the daily pass, but over all rows regardless of day or
                ' series, so each rate's totals match the sum of its daily rows.
                If Fila.Base1 <> 0 Then
                    EncontradoIva = 0
                    For j As Integer = 0 To 99
                        If VectorIvas(j) = Fila.IVA1 Then
                            EncontradoIva = j
                            Exit For
                        Else
                            If VectorBases(j) <> 0 Then
                                EncontradoIva = j + 1
                            End If
                        End If
                    Next
                    VectorIvas(EncontradoIva) = Fila.IVA1
                    VectorBases(EncontradoIva) += Fila.Base1
                    VectorCuotas(EncontradoIva) += Fila.Importe_IVA1
                    VectorHayImporte(EncontradoIva) = True
                End If
                If Fila.Base2 <> 0 Then
                    EncontradoIva = 0
                    For j As Integer = 0 To 99
                        If VectorIvas(j) = Fila.IVA2 Then
                            EncontradoIva = j
                            Exit For
                        Else
                            If VectorBases(j) <> 0 Then
                                EncontradoIva = j + 1
                            End If
                        End If
                    Next
                    VectorIvas(EncontradoIva) = Fila.IVA2
                    VectorBases(EncontradoIva) += Fila.Base2
                    VectorCuotas(EncontradoIva) += Fila.Importe_IVA2
                    VectorHayImporte(EncontradoIva) = True
                End If
                If Fila.Base3 <> 0 Then
                    EncontradoIva = 0
                    For j As Integer = 0 To 99
                        If VectorIvas(j) = Fila.IVA3 Then
                            EncontradoIva = j
                            Exit For
                        Else
                            If VectorBases(j) <> 0 Then
                                EncontradoIva = j + 1
                            End If
                        End If
                    Next
                    VectorIvas(EncontradoIva) = Fila.IVA3
                    VectorBases(EncontradoIva) += Fila.Base3
                    VectorCuotas(EncontradoIva) += Fila.Importe_IVA3
                    VectorHayImporte(EncontradoIva) = True
                End If
                If Fila.Base4 <> 0 Then
                    EncontradoIva = 0
                    For j As Integer = 0 To 99
                        If VectorIvas(j) = Fila.IVA4 Then
                            EncontradoIva = j
                            Exit For
                        Else
                            If VectorBases(j) <> 0 Then
                                EncontradoIva = j + 1
                            End If
                        End If
                    Next
                    VectorIvas(EncontradoIva) = Fila.IVA4
                    VectorBases(EncontradoIva) += Fila.Base4
                    VectorCuotas(EncontradoIva) += Fila.Importe_IVA4
                    VectorHayImporte(EncontradoIva) = True
                End If
                If Fila.Base5 <> 0 Then
                    EncontradoIva = 0
                    For j As Integer = 0 To 99
                        If VectorIvas(j) = Fila.IVA5 Then
                            EncontradoIva = j
                            Exit For
                        Else
                            If VectorBases(j) <> 0 Then
                                EncontradoIva = j + 1
                            End If
                        End If
                    Next
                    VectorIvas(EncontradoIva) = Fila.IVA5
                    VectorBases(EncontradoIva) += Fila.Base5
                    VectorCuotas(EncontradoIva) += Fila.Importe_IVA5

                    VectorHayImporte(EncontradoIva) = True
                End If

                NumeroTerminalIva = Fila.Terminal
            Next

            'RESUMEN DE I.V.A.

            For i As Integer = 0 To 99
                ' The row id is the slot index, so summary ids follow the order in which rates
                ' were first seen.
                If VectorHayImporte(i) Then
                    ' Summary rows belong to no single day, so CapaUtil.zSQL.FechaMinima
                    ' fills the date.
                    TablaIva.AddIvaRow(i, CapaUtil.zSQL.FechaMinima, VectorIvas(i), VectorBases(i), VectorCuotas(i), 0, 0, 0, " ", " ", " ", NumeroTerminalIva)
                End If
            Next

            'FIN DEL RESUMEN

            EnlazarListado(TablaGeneral)
            'PASO EL IVA
            EnlazarSublistado("ResumenIva", TablaIva)
        End Sub

        ''' <summary>
        ''' Writes the report through ImpGral from the two tables filled by GenerarDatos: heading
        ''' and parameters, daily lines with a grand total, then the per-rate summary.
        ''' </summary>
        Protected Overrides Sub ImprimirListado(varT As CapaUtil.zClsListado.VarTrabajo, DatosImp As PrintSettings, ImpGral As CapaUtil.zClsImpresionGeneral)

            'VARIABLES LOCALES

            Dim UltimoDia As Date = CDate("01/01/1500")
            Dim MiFila As DsInformes.GeneralRow
            Dim TextoImp As String
            Dim Texto As String
            Dim StrBase As String
            Dim StrCuota As String
            Dim StrTotal As String
            Dim NumeroSerie As Integer = 0
            Dim HayQueNumerar As Boolean = False

            ' Numbering is printed only when the HayQueNumerar parameter converts to True.
            If CBool(ParametroSQL("HayQueNumerar")) Then HayQueNumerar = True


            ' Printer width in characters, raised to 56 at least so the fixed-width columns and
            ' centred lines fit; the rule line spans that width.
            varT.Ancho = Convert.ToInt32(DatosImp.Impresora.Ancho_Caracteres)
            If varT.Ancho < 56 Then varT.Ancho = 56
            varT.Ralla = New String("-"c, varT.Ancho)

            ' The company block is printed only when a company name is set. Address, town and tax
            ' id lines are then printed centred even if empty.
            If Parametro("ParamNombreEmp") <> "" Then
                TextoImp = CapaUtil.zFormatStr.sString(Parametro("ParamNombreEmp"), varT.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro)
                ImpGral.EscribirTexto(TextoImp)

                TextoImp = CapaUtil.zFormatStr.sString(Parametro("ParamDireccionEmp"), varT.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro)
                ImpGral.EscribirTexto(TextoImp)

                TextoImp = CapaUtil.zFormatStr.sString(Parametro("ParamPoblacionEmp"), varT.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro)
                ImpGral.EscribirTexto(TextoImp)


                TextoImp = CapaUtil.zFormatStr.sString(Parametro("ParamNifEmp"), varT.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro)
                ImpGral.EscribirTexto(TextoImp)

                ImpGral.EscribirTexto(" ")
            End If
            ' Running totals of the base column (Numerico1) and the tax column (Numerico3) over
            ' all daily lines.
            Dim BasePer1 As Decimal = 0
            Dim CuotaPer1 As Decimal = 0
            ImpGral.EscribirTexto(TituloListado)
            ' Parametro returns unquoted values, so OpcionListar is compared as "T", unlike the
            ' "'T'" that GenerarDatos uses.
            ImpGral.EscribirTexto(Traduc(6511) & " : " & CDate(Parametro("FechaInicial")))
            ImpGral.EscribirTexto(Traduc(5890) & "   : " & CDate(Parametro("FechaFinal")))
            ImpGral.EscribirTexto(Traduc(5891) & Parametro("Turno").ToString)
            ' Each listing option prints its own labels for the same start and end terminal values
            ' and descriptions.
            If Parametro("OpcionListar") = "T" Then
                ImpGral.EscribirTexto(Traduc(5892) & Parametro("TerminalInicial"))
                ImpGral.EscribirTexto(Parametro("DescTermIni"))
                ImpGral.EscribirTexto(Traduc(5893) & Parametro("TerminalFinal"))
                ImpGral.EscribirTexto(Parametro("DescTermFin"))
            End If

            If Parametro("OpcionListar") = "L" Then
                ImpGral.EscribirTexto(Traduc(5894) & Parametro("TerminalInicial"))
                ImpGral.EscribirTexto(Parametro("DescTermIni"))
                ImpGral.EscribirTexto(Traduc(5895) & Parametro("TerminalFinal"))
                ImpGral.EscribirTexto(Parametro("DescTermFin"))
            End If

            If Parametro("OpcionListar") = "G" Then
                ImpGral.EscribirTexto(Traduc(13613) & Parametro("TerminalInicial"))
                ImpGral.EscribirTexto(Parametro("DescTermIni"))
                ImpGral.EscribirTexto(Traduc(13614) & Parametro("TerminalFinal"))
                ImpGral.EscribirTexto(Parametro("DescTermFin"))
            End If

            If MostrarHoraImpresion Then ImpGral.EscribirTexto(Traduc(5896) & Date.Now.ToLongTimeString)

            If HayQueNumerar Then
                ' The listing number is taken for the start terminal only, even when a range or
                ' group was selected.
                NumeroSerie = TerminalMaintenanceValidator.ObtenerNumeroListado(CDec(Parametro("TerminalInicial")))

                ImpGral.EscribirTexto(Traduc(5897) & NumeroSerie)
            End If

            ImpGral.EscribirTexto(varT.Ralla)

            ' Column heading: base, rate %, tax name, total, matching the widths used per line
            ' below.
            ImpGral.EscribirTexto(Traduc(3369).ToUpper())
            ImpGral.EscribirTexto(Traduc(4068) & "           %       " & NombreImpuesto & "      " & Traduc(3777))
            ImpGral.EscribirTexto(varT.Ralla)

            'RECORRO LAS CUENTAS

            For Each MiFila In TablaGeneral
                ' The date is printed once each time it changes, which relies on TablaGeneral
                ' being in day order.
                If MiFila.Fecha <> UltimoDia Then
                    TextoImp = CapaUtil.zFormatStr.sFecha(MiFila.Fecha, CapaUtil.zFormatStr.TipoFecha.SoloFecha, Nothing, 10, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
                    ImpGral.EscribirTexto(TextoImp)
                End If

                ' Widths 10, 5, 9 and 10 plus three separators give a 37-character line; the last
                ' column is base plus tax. Example: base 100.00, rate 21, tax 21.00 prints a total
                ' of 121.00.
                StrBase = CapaUtil.zFormatStr.sDecimal(MiFila.Numerico1, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 10, CapaUtil.zFormatStr.TipoAlineado.Derecha)
                StrCuota = CapaUtil.zFormatStr.sDecimal(MiFila.Numerico2, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 5, CapaUtil.zFormatStr.TipoAlineado.Derecha)
                StrTotal = CapaUtil.zFormatStr.sDecimal(MiFila.Numerico3, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 9, CapaUtil.zFormatStr.TipoAlineado.Derecha)
                Texto = CapaUtil.zFormatStr.sDecimal(MiFila.Numerico1 + MiFila.Numerico3, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 10, CapaUtil.zFormatStr.TipoAlineado.Derecha)

                ImpGral.EscribirTexto(StrBase & " " & StrCuota & " " & StrTotal & " " & Texto)


                ' The rate column (Numerico2) is not summed.
                BasePer1 = BasePer1 + MiFila.Numerico1
                CuotaPer1 = CuotaPer1 + MiFila.Numerico3
                UltimoDia = MiFila.Fecha

            Next

            ImpGral.EscribirTexto(varT.Ralla)

            'imprimo los totales
            Dim TotalCuota As Decimal = BasePer1 + CuotaPer1

            ' The seven spaces stand in for the rate column and its two separators, so the tax and
            ' total columns line up under the daily lines.
            StrBase = CapaUtil.zFormatStr.sDecimal(BasePer1, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 10, CapaUtil.zFormatStr.TipoAlineado.Derecha)
            StrCuota = CapaUtil.zFormatStr.sDecimal(CuotaPer1, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 9, CapaUtil.zFormatStr.TipoAlineado.Derecha)
            StrTotal = CapaUtil.zFormatStr.sDecimal(TotalCuota, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 10, CapaUtil.zFormatStr.TipoAlineado.Derecha)

            ImpGral.EscribirTexto(StrBase & "       " & StrCuota & " " & StrTotal)


            ImpGral.EscribirTexto(varT.Ralla)

            ' Heading of the per-rate summary, built from a translated text and NombreImpuesto.
            ImpGral.EscribirTexto(CapaUtil.zFormatStr.sString(Traduc(6121) & NombreImpuesto, varT.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro))
            ImpGral.EscribirTexto(" ")
            ImpGral.EscribirTexto("% " & AbreviaturaImpuesto & "       " & Traduc(4068) & "      " & Traduc(6122) & " " & NombreImpuesto)

            For Each FilaIva As DsInformes.IvaRow In TablaIva

                ' In IvaRow the rate is Numerico1, left-aligned in 5 characters, then base and tax
                ' right-aligned in 10 each.
                StrTotal = CapaUtil.zFormatStr.sDecimal(FilaIva.Numerico1, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 5, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
                StrBase = CapaUtil.zFormatStr.sDecimal(FilaIva.Numerico2, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 10, CapaUtil.zFormatStr.TipoAlineado.Derecha)
                StrCuota = CapaUtil.zFormatStr.sDecimal(FilaIva.Numerico3, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 10, CapaUtil.zFormatStr.TipoAlineado.Derecha)

                ImpGral.EscribirTexto(StrTotal & "    " & StrBase & "     " & StrCuota)

            Next


            ImpGral.EscribirTexto(varT.Ralla)

            ImpGral.EscribirTexto(" ")
            ImpGral.EscribirTexto(" ")
            ' Closing translated text centred on the page width, after two blank lines.
            TextoImp = CapaUtil.zFormatStr.sString(Traduc(5900), varT.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro)
            ImpGral.EscribirTexto(TextoImp)

        End Sub

    End Class
End Class
