' Builds the data for a tips listing. CashListingPrinter.GenerarDatos reads document headers that
' have a non-zero tip, and cash lines with concept 112, for the chosen terminals, dates and shift,
' then binds both to the report. The terminal part of each filter comes from a plain code range
' ('T'), from TerminalMaintenanceValidator.FiltroLocalesTerminales ('L') or from
' GroupFilterBuilder.ObtenerFiltroGrupoTerminales ('G'). Document rows are copied into
' dtInformePropinas with a running line number and the terminal description, and tips from both
' sources are summed into the xTotalGeneral parameter.
Imports CapaDatos
Imports CapaUtil

Partial Public Class SalesReports3


    Partial Public Class CashListingPrinter


        Inherits ParameterListing
        ''' <summary>
        ''' Document headers read by the first query; only the tip, total, number and terminal
        ''' columns are requested.
        ''' </summary>
        Private dtDocumentos As New DsInformesPuente.DtDocCabe2DataTable
        ''' <summary>
        ''' Report rows, one per document, bound as the main listing at the end of GenerarDatos.
        ''' </summary>
        Private dtInformePropinas As New DsInformes.FpDataTable
        ''' <summary>
        ''' Cash lines with concept 112, bound as the xPropinas sublisting and added into the
        ''' overall tip total.
        ''' </summary>
        Private dtCajaLineas As New DsCaja.Caja_LineasDataTable

        Protected Overrides Sub GenerarDatos()

            Dim oDtDoc As DsInformesPuente.DtDocCabe2Row
            Dim otbTerminal As New DsTerminales.TerminalesDataTable
            Dim sFiltro As String = ""
            Dim vNumeroLinea As Integer = 0
            Dim nImportePropinas As Decimal
            Dim sDescripcionTpv As String


            ' Fill al dataset a partir del cual se imprimen los datos:
            If ParametroSQL("OpcionListar") = "'T'" Then
                ' ParametroSQL returns quoted literals, so the shift is compared with its quotes;
                ' when it is 'T' the Turno condition is left out and every shift in the date range
                ' is read.
                If ParametroSQL("Turno") = "'T'" Then
                    ' Types 3, 4 and 5 are excluded and only documents with a non-zero tip are
                    ' kept; the terminal range is inclusive at both ends.
                    sFiltro = "Tipo <> 3 AND Tipo <> 4 AND Tipo <> 5 AND Terminal >= " & ParametroSQL("TerminalInicial") & " AND Terminal <= " & ParametroSQL("TerminalFinal") & " AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND Propina <> 0"
                Else
                    sFiltro = "Tipo <> 3 AND Tipo <> 4 AND Tipo <> 5 AND Terminal >= " & ParametroSQL("TerminalInicial") & " AND Terminal <= " & ParametroSQL("TerminalFinal") & " AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND Turno = " & ParametroSQL("Turno") & " AND Propina <> 0"
                End If
            End If
            If ParametroSQL("OpcionListar") = "'L'" Then
                Dim sFiltroTerminales As String = TerminalMaintenanceValidator.FiltroLocalesTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "")
                ' A helper result of bare parentheses would leave an empty condition, so it is
                ' replaced by Terminal = 0 to keep the filter well formed.
                If sFiltroTerminales.Trim = "()" Then
                    sFiltroTerminales = " (Terminal = 0) "
                End If
                If ParametroSQL("Turno") = "'T'" Then
                    ' The terminal filter is joined straight between "AND" and "AND" with no added
                    ' spaces, so its own leading and trailing spaces, as in the " (Terminal = 0) "
                    ' fallback, keep the words apart.
                    sFiltro = "Tipo <> 3 AND Tipo <> 4 AND Tipo <> 5 AND" & sFiltroTerminales & "AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND Propina <> 0"
                Else
                    sFiltro = "Tipo <> 3 AND Tipo <> 4 AND Tipo <> 5 AND" & sFiltroTerminales & "AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND Turno = " & ParametroSQL("Turno") & " AND Propina <> 0"
                End If
            End If
            If ParametroSQL("OpcionListar") = "'G'" Then

                Dim sFiltroTerminales As String = GroupFilterBuilder.ObtenerFiltroGrupoTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "")

                If sFiltroTerminales.Trim = "()" Then
                    sFiltroTerminales = " (Terminal = 0) "
                End If
                If ParametroSQL("Turno") = "'T'" Then
                    sFiltro = "Tipo <> 3 AND Tipo <> 4 AND Tipo <> 5 AND" & sFiltroTerminales & "AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND Propina <> 0"
                Else
                    sFiltro = "Tipo <> 3 AND Tipo <> 4 AND Tipo <> 5 AND" & sFiltroTerminales & "AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND Turno = " & ParametroSQL("Turno") & " AND Propina <> 0"
                End If
            End If

            ' Rows come back ordered by Numero_Documento, which fixes the line numbers given
            ' below; if OpcionListar matched none of 'T', 'L' or 'G', sFiltro is still empty here.
            Ta.FillMasivo(dtDocumentos, "Propina,Total_Documento,Total_Con_Propina,Numero_Documento,Terminal", "Documentos_Cabecera", sFiltro, "Numero_Documento", False, True, "")


            ' All terminals are loaded once so the description lookup for each document is done in
            ' memory.
            Ta.FillMasivo(otbTerminal, "*", "Terminales", "", "", False, True, "") 'obtengo los nombres de los terminales:

            sDescripcionTpv = ""

            For Each oDtDoc In dtDocumentos.Rows
                vNumeroLinea = vNumeroLinea + 1

                sDescripcionTpv = ""

                ' Codigo is matched as text; if several terminals match, the last description
                ' wins, and with no match the line keeps the empty description set just above.
                For Each dr As DataRow In otbTerminal.Select("Codigo = '" & oDtDoc.Terminal & "'")
                    Dim oTerminalRow As DsTerminales.TerminalesRow = CType(dr, DsTerminales.TerminalesRow) 'this is required to support option strict on.
                    sDescripcionTpv = oTerminalRow.Descripcion
                Next

                ' The date column gets zSQL.FechaMinima and three numeric columns get 0; line
                ' numbers run 1, 2, 3 in document-number order.
                dtInformePropinas.AddFpRow(vNumeroLinea, zSQL.FechaMinima(), oDtDoc.Propina, oDtDoc.Total_Documento, oDtDoc.Total_Con_Propina, 0, 0, 0, oDtDoc.Numero_Documento, sDescripcionTpv, "", oDtDoc.Terminal)

                nImportePropinas += oDtDoc.Propina

            Next

            '---------------------------------------------------------------------------------
            ' ahora buscamos propinas introducidas en formas de pago o de entrada de caja
            '---------------------------------------------------------------------------------
            sFiltro = ""

            ' Same terminal, date and shift structure as the first filter, but without the Tipo
            ' and Propina conditions; only cash lines with Num_Concepto 112 are kept.
            If ParametroSQL("OpcionListar") = "'T'" Then
                If ParametroSQL("Turno") = "'T'" Then
                    sFiltro = "Terminal >= " & ParametroSQL("TerminalInicial") & " AND Terminal <= " & ParametroSQL("TerminalFinal") & " AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND Num_Concepto = 112"
                Else
                    sFiltro = "Terminal >= " & ParametroSQL("TerminalInicial") & " AND Terminal <= " & ParametroSQL("TerminalFinal") & " AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND Turno = " & ParametroSQL("Turno") & " AND Num_Concepto = 112"
                End If
            End If

            If ParametroSQL("OpcionListar") = "'L'" Then
                Dim sFiltroTerminales As String = TerminalMaintenanceValidator.FiltroLocalesTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "")
                If sFiltroTerminales.Trim = "()" Then
                    sFiltroTerminales = " (Terminal = 0) "
                End If
                If ParametroSQL("Turno") = "'T'" Then
                    sFiltro = sFiltroTerminales & "AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND Num_Concepto = 112"
                Else
                    sFiltro = sFiltroTerminales & "AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND Turno = " & ParametroSQL("Turno") & " AND Num_Concepto = 112"
                End If
            End If

            If ParametroSQL("OpcionListar") = "'G'" Then

                Dim sFiltroTerminales As String = GroupFilterBuilder.ObtenerFiltroGrupoTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "")

                If sFiltroTerminales.Trim = "()" Then
                    sFiltroTerminales = " (Terminal = 0) "
                End If
                If ParametroSQL("Turno") = "'T'" Then
                    sFiltro = sFiltroTerminales & "AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND Num_Concepto = 112"
                Else
                    sFiltro = sFiltroTerminales & "AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND Turno = " & ParametroSQL("Turno") & " AND Num_Concepto = 112"
                End If
            End If
            Ta.FillMasivo(dtCajaLineas, "*", "Caja_Lineas", sFiltro, "", False, True, "")


            Dim row1 As DataRow
            ' Select with no arguments returns every filled row; for example, document tips of
            ' 2.50 and 1.00 plus a 3.00 cash line give a total of 6.50.
            For Each row1 In dtCajaLineas.Select
                Dim clRow As DsCaja.Caja_LineasRow = CType(row1, DsCaja.Caja_LineasRow) 'this is required to support option strict on.
                nImportePropinas += clRow.Importe_Entrada
            Next


            ' The main listing shows only document rows; cash lines appear through the xPropinas
            ' sublisting, while xTotalGeneral covers both.
            EnlazarListado(dtInformePropinas)
            Me.EnlazarSublistado("xPropinas", dtCajaLineas)
            AsignarParametro("xTotalGeneral", nImportePropinas, True)

        End Sub

    End Class


End Class
