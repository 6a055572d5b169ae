' Builds a per-terminal summary of cash-line concepts for a listing. It first composes a filter
' from the report parameters: a terminal range, a shop list or a group list, plus a date range
' and, optionally, a shift. It then loads grouped sums and counts from Caja_Lineas into Tb. Next
' it walks those rows in terminal-then-concept order, collecting per-concept totals in arrays
' indexed by concept number. Whenever the terminal changes, and again at the end, it writes one
' ListingTable row for each non-zero incoming total and one for each non-zero outgoing total, then
' hands ListingTable to EnlazarListado.
Partial Public Class SalesReports3
    Partial Public Class CashConceptListing
        Inherits ParameterListing
        ''' <summary>
        ''' Receives the grouped rows from FillMasivo, one per terminal and concept pair.
        ''' </summary>
        Private Tb As New DsInformesDos.DtCajaConceptosDataTable
        ''' <summary>
        ''' Collects the output rows that are bound at the end of GenerarDatos.
        ''' </summary>
        Private ListingTable As New DsInformes.GeneralDataTable

        Protected Overrides Sub GenerarDatos()

            Dim dr As CapaDatosProcesos.DsInformesDos.DtCajaConceptosRow
            Dim rs As New ConceptLookup
            ' Where2 stays empty when OpcionListar is none of 'T', 'L' or 'G'.
            Dim Where2 As String = ""

            ' ParametroSQL returns values already in SQL literal form, so the option codes are
            ' compared with their quotes. Option 'T' filters on a plain numeric terminal range.
            If ParametroSQL("OpcionListar") = "'T'" Then
                ' A shift of 'T' adds no shift condition. Any other value becomes an equality test
                ' on Turno.
                If ParametroSQL("Turno") = "'T'" Then
                    Where2 = "Terminal >= " & ParametroSQL("TerminalInicial") & " AND " &
                            "Terminal <= " & ParametroSQL("TerminalFinal") & " AND " &
                            "Fecha >= " & ParametroSQL("FechaInicial") & " AND " &
                            "Fecha <= " & ParametroSQL("FechaFinal")
                Else
                    Where2 = "Terminal >= " & ParametroSQL("TerminalInicial") & " AND " &
                            "Terminal <= " & ParametroSQL("TerminalFinal") & " AND " &
                            "Fecha >= " & ParametroSQL("FechaInicial") & " AND " &
                            "Fecha <= " & ParametroSQL("FechaFinal") & " AND " &
                            "Turno = " & ParametroSQL("Turno")
                End If
            End If


            If ParametroSQL("OpcionListar") = "'L'" Then
                ' The shop-based terminal filter is built from the same range, passed as decimals.
                ' An empty "()" result is swapped for a fixed Terminal = 0 condition, so the
                ' clause still starts with a valid expression.
                Dim Lista As String = TerminalMaintenanceValidator.FiltroLocalesTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "")
                If Lista.Trim = "()" Then Lista = " (Terminal = 0) "
                If ParametroSQL("Turno") = "'T'" Then
                    Where2 = Lista & "AND Fecha >= " & ParametroSQL("FechaInicial") & " AND " &
                                     "Fecha <= " & ParametroSQL("FechaFinal")
                Else
                    Where2 = Lista & "AND Fecha >= " & ParametroSQL("FechaInicial") & " AND " &
                                     "Fecha <= " & ParametroSQL("FechaFinal") & " AND " &
                                     "Turno = " & ParametroSQL("Turno")
                End If
            End If

            If ParametroSQL("OpcionListar") = "'G'" Then
                ' This branch is the same as the shop option, except the terminal list comes from
                ' the group range.
                Dim Lista As String = GroupFilterBuilder.ObtenerFiltroGrupoTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "")
                If Lista.Trim = "()" Then Lista = " (Terminal = 0) "
                If ParametroSQL("Turno") = "'T'" Then
                    Where2 = Lista & "AND Fecha >= " & ParametroSQL("FechaInicial") & " AND " &
                                     "Fecha <= " & ParametroSQL("FechaFinal")
                Else
                    Where2 = Lista & "AND Fecha >= " & ParametroSQL("FechaInicial") & " AND " &
                                     "Fecha <= " & ParametroSQL("FechaFinal") & " AND " &
                                     "Turno = " & ParametroSQL("Turno")
                End If
            End If

            Dim Columnas As String = ""
            Dim Tablas As String = ""
            ' COUNT counts the non-null values of each amount column within every terminal and
            ' concept group.
            Columnas = "Caja_Lineas.Terminal, Caja_Lineas.Num_Concepto, " &
                       "SUM(Caja_Lineas.Importe_Entrada) as Importe_Entrada, " &
                       "SUM(Caja_Lineas.Importe_Salida) as Importe_Salida, " &
                       "COUNT(Caja_Lineas.Importe_Entrada) as NumEntradas, " &
                       "COUNT(Caja_Lineas.Importe_Salida) as NumSalida"
            Tablas = "Caja_Lineas"
            Dim GroupBy As String = "Caja_Lineas.Terminal, Caja_Lineas.Num_Concepto"
            Ta.FillMasivo(Tb, Columnas, Tablas, Where2, "Num_Concepto", False, True, GroupBy)

            ' Con numbers the output rows in one sequence across the whole listing. It is not
            ' reset per terminal.
            Dim Con As Integer = 0
            ' Each array is indexed directly by concept number, from 0 to 999, and the loops use
            ' slots 1 to 999. A slot of ContadorConceptos holds its own concept number, so a value
            ' above zero marks that concept as seen for the current terminal.
            Dim ContadorConceptos(999) As Decimal
            Dim DescripcioNCoNCeptos(999) As String
            Dim ImporteEntrada(999) As Decimal
            Dim NumeroEntradas(999) As Integer
            Dim ImporteSalida(999) As Decimal
            Dim NumeroSalidas(999) As Integer
            ' This holds the terminal of the previous row. It starts at 0 so the first row
            ' triggers no flush.
            Dim Terminal As Decimal = 0

            ' Ordering by Terminal keeps each terminal's rows together, which the change test
            ' below relies on.
            For Each dr In Tb.Select("", "Terminal, Num_Concepto")
                If dr.Num_Concepto = 999 Then Continue For
                ' This flushes the previous terminal's totals when the terminal changes. For
                ' example, with rows T1/C3, T1/C5, T2/C3, reaching T2 writes the C3 and C5 rows
                ' for T1, then clears every slot.
                If Terminal <> 0 And dr.Terminal <> Terminal Then
                    For j As Integer = 1 To 999
                        If ContadorConceptos(j) > 0 Then
                            If ImporteEntrada(j) <> 0 Then
                                Con += 1
                                ' An incoming row puts the amount in the third argument and zero
                                ' in the fourth, with the incoming count as its count.
                                ListingTable.AddGeneralRow(Con, CapaUtil.zSQL.FechaMinima(), ImporteEntrada(j), 0, Terminal, ContadorConceptos(j), 0, 0, 0, 0, 0, 0, NumeroEntradas(j), 0, 0, 0, 0, DescripcioNCoNCeptos(j), "", "", "", "", "", "", "", "", "")
                            End If
                            ' A concept with both incoming and outgoing totals produces two
                            ' separate rows.
                            If ImporteSalida(j) <> 0 Then
                                Con += 1
                                ListingTable.AddGeneralRow(Con, CapaUtil.zSQL.FechaMinima(), 0, ImporteSalida(j), Terminal, ContadorConceptos(j), 0, 0, 0, 0, 0, 0, NumeroSalidas(j), 0, 0, 0, 0, DescripcioNCoNCeptos(j), "", "", "", "", "", "", "", "", "")
                            End If
                        End If
                    Next
                    ' Clearing every slot makes the next terminal start from zero, so concepts do
                    ' not carry over between terminals.
                    For j As Integer = 1 To 999
                        ContadorConceptos(j) = 0
                        DescripcioNCoNCeptos(j) = ""
                        ImporteEntrada(j) = 0
                        ImporteSalida(j) = 0
                        NumeroEntradas(j) = 0
                        NumeroSalidas(j) = 0
                    Next
                End If
                ContadorConceptos(dr.Num_Concepto) = dr.Num_Concepto
                ' Concepts above 100 get fixed translated descriptions. A concept above 100 not
                ' listed here keeps whatever description its slot already holds. Concepts up to
                ' 100 are read through ConceptLookup instead.
                If dr.Num_Concepto > 100 Then
                    ' The configuration only decides which text concept 101 receives.
                    If AppConfiguration.TpvHostelero() OrElse AppConfiguration.Glovo() Then
                        If dr.Num_Concepto = 101 Then DescripcioNCoNCeptos(dr.Num_Concepto) = Traducs.Traducs.Traduc(14335).ToUpper() 'GLOVO
                    Else
                        If dr.Num_Concepto = 101 Then DescripcioNCoNCeptos(dr.Num_Concepto) = Traducs.Traducs.Traduc(14324).ToUpper() 'UBER
                    End If
                    If dr.Num_Concepto = 102 Then DescripcioNCoNCeptos(dr.Num_Concepto) = Traducs.Traducs.Traduc(6397) 'DEPOSITO
                    If dr.Num_Concepto = 104 Then DescripcioNCoNCeptos(dr.Num_Concepto) = Traducs.Traducs.Traduc(634) 'TARJETA
                    If dr.Num_Concepto = 105 Then DescripcioNCoNCeptos(dr.Num_Concepto) = Traducs.Traducs.Traduc(1225).ToUpper() 'DATAPHONE
                    If dr.Num_Concepto = 106 Then DescripcioNCoNCeptos(dr.Num_Concepto) = Traducs.Traducs.Traduc(14336).ToUpper() 'DEUDA
                    If dr.Num_Concepto = 107 Then DescripcioNCoNCeptos(dr.Num_Concepto) = Traducs.Traducs.Traduc(6274) 'CUENTA CLIENTE
                    If dr.Num_Concepto = 108 Then DescripcioNCoNCeptos(dr.Num_Concepto) = Traducs.Traducs.Traduc(6825) 'CUPON DE REGALO
                    If dr.Num_Concepto = 109 Then DescripcioNCoNCeptos(dr.Num_Concepto) = Traducs.Traducs.Traduc(6826) 'CUPON DE RAPPEL
                    If dr.Num_Concepto = 110 Then DescripcioNCoNCeptos(dr.Num_Concepto) = Traducs.Traducs.Traduc(6827) 'CUPON DE DESCUENTO
                    If dr.Num_Concepto = 111 Then DescripcioNCoNCeptos(dr.Num_Concepto) = Traducs.Traducs.Traduc(13264) 'TSP
                    If dr.Num_Concepto = 201 Then DescripcioNCoNCeptos(dr.Num_Concepto) = Traducs.Traducs.Traduc(6823) 'MtoAnalisis 
                    If dr.Num_Concepto = 202 Then DescripcioNCoNCeptos(dr.Num_Concepto) = Traducs.Traducs.Traduc(6824) 'MtoMedia
                    If dr.Num_Concepto = 203 Then DescripcioNCoNCeptos(dr.Num_Concepto) = Traducs.Traducs.Traduc(13265) 'PromocionAnalisis
                    If dr.Num_Concepto = 204 Then DescripcioNCoNCeptos(dr.Num_Concepto) = Traducs.Traducs.Traduc(13266) 'PromocionMedia
                    If dr.Num_Concepto = 205 Then DescripcioNCoNCeptos(dr.Num_Concepto) = Traducs.Traducs.Traduc(13267) 'PromocionTotal
                    If dr.Num_Concepto = 103 Then DescripcioNCoNCeptos(dr.Num_Concepto) = Traducs.Traducs.Traduc(123).ToUpper() 'EFECTIVO
                    If dr.Num_Concepto = 112 Then DescripcioNCoNCeptos(dr.Num_Concepto) = "PROPINAS"
                Else
                    ' When Leer finds no record, the description is left empty.
                    If rs.Leer(dr.Num_Concepto) Then
                        DescripcioNCoNCeptos(dr.Num_Concepto) = rs.Registro.Concepto
                    Else
                        DescripcioNCoNCeptos(dr.Num_Concepto) = ""
                    End If
                End If
                ' The += lets repeated rows for the same terminal and concept add together instead
                ' of overwriting.
                ImporteEntrada(dr.Num_Concepto) += dr.Importe_Entrada
                ImporteSalida(dr.Num_Concepto) += dr.Importe_Salida
                ' Counts are added only when the matching amount is non-zero. A row with
                ' Importe_Entrada 0 adds nothing to NumeroEntradas.
                If dr.Importe_Entrada <> 0 Then NumeroEntradas(dr.Num_Concepto) += CInt(dr.NumEntradas)
                If dr.Importe_Salida <> 0 Then NumeroSalidas(dr.Num_Concepto) += CInt(dr.NumSalida)
                Terminal = dr.Terminal
            Next

            ' The loop above flushes only on a terminal change, so the last terminal's totals are
            ' written here. With an empty Tb no slot is marked and no rows are added.
            For j As Integer = 1 To 999
                If ContadorConceptos(j) > 0 Then
                    If ImporteEntrada(j) <> 0 Then
                        Con += 1
                        ListingTable.AddGeneralRow(Con, CapaUtil.zSQL.FechaMinima(), ImporteEntrada(j), 0, Terminal, ContadorConceptos(j), 0, 0, 0, 0, 0, 0, NumeroEntradas(j), 0, 0, 0, 0, DescripcioNCoNCeptos(j), "", "", "", "", "", "", "", "", "")
                    End If
                    If ImporteSalida(j) <> 0 Then
                        Con += 1
                        ListingTable.AddGeneralRow(Con, CapaUtil.zSQL.FechaMinima(), 0, ImporteSalida(j), Terminal, ContadorConceptos(j), 0, 0, 0, 0, 0, 0, NumeroSalidas(j), 0, 0, 0, 0, DescripcioNCoNCeptos(j), "", "", "", "", "", "", "", "", "")
                    End If
                End If
            Next

            ' The listing is bound even when ListingTable is empty.
            EnlazarListado(ListingTable)
        End Sub

    End Class
End Class
