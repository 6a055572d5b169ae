' Lists the units sold per product and per combination of its three TyC codes, using the same
' terminal, shift and date filter rules as BuildFilter but without a table prefix. GenerarDatos
' loads the matching VistaVentasTpvTyc rows into TablaVentas and stamps each row with a
' fixed-width composite key. It then walks the rows sorted by that key to collect one entry per
' distinct key in parallel arrays. Finally it sums Unidades for each key into one TablaListado row
' and passes TablaListado to EnlazarListado.
Imports CapaDatos
Imports CapaUtil

Partial Public Class SalesReports3
    Partial Public Class SalesListingReport : Inherits ParameterListing
        ''' <summary>
        ''' Holds the filtered source rows; each row's Todas_TyC is overwritten with the composite
        ''' key before grouping.
        ''' </summary>
        Private TablaVentas As New CapaDatos.DsDocumentos.VistaVentasTpvTycDataTable
        ''' <summary>
        ''' Receives one aggregated row per distinct product and TyC combination; this is the table
        ''' handed to EnlazarListado.
        ''' </summary>
        Private TablaListado As New CapaDatos.DsDocumentos.VistaVentasTpvTycDataTable

#Region "Ventas Por Terminal Y Codigo De Accion"

        Protected Overloads Overrides Sub GenerarDatos()
            Dim dr As DsDocumentos.VistaVentasTpvTycRow
            Dim Unidades As Decimal = 0

            Dim Filtro As String = ""
            If ParametroSQL("OpcionListar") = "'T'" Then
                If ParametroSQL("Turno") = "'T'" Then
                    Filtro = "Tipo <> 4 AND Terminal >= " & ParametroSQL("TerminalInicial") & " AND Terminal <= " & ParametroSQL("TerminalFinal") & " AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal")
                Else
                    Filtro = "Tipo <> 4 AND Terminal >= " & ParametroSQL("TerminalInicial") & " AND Terminal <= " & ParametroSQL("TerminalFinal") & " AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND Turno = " & ParametroSQL("Turno")
                End If
            End If
            If ParametroSQL("OpcionListar") = "'L'" Then
                Dim Filtro_Terminales As String = TerminalMaintenanceValidator.FiltroLocalesTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "")
                If Filtro_Terminales.Trim = "()" Then
                    Filtro_Terminales = " (Terminal = 0) "
                End If
                If ParametroSQL("Turno") = "'T'" Then
                    Filtro = "Tipo <> 4 AND" & Filtro_Terminales & "AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal")
                Else
                    Filtro = "Tipo <> 4 AND" & Filtro_Terminales & "AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND Turno = " & ParametroSQL("Turno")
                End If
            End If
            If ParametroSQL("OpcionListar") = "'G'" Then
                Dim Filtro_Grupos As String = GroupFilterBuilder.ObtenerFiltroGrupoTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "")
                If Filtro_Grupos.Trim = "()" Then
                    Filtro_Grupos = " (Terminal = 0) "
                End If
                If ParametroSQL("Turno") = "'T'" Then
                    Filtro = "Tipo <> 4 AND" & Filtro_Grupos & "AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal")
                Else
                    Filtro = "Tipo <> 4 AND" & Filtro_Grupos & "AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND Turno = " & ParametroSQL("Turno")
                End If
            End If

            ' Loads all columns of the VistaVentasTpvTyc view that match the filter built above.
            Me.Ta.FillMasivo(Me.TablaVentas, "*", "VistaVentasTpvTyc", Filtro, "PLU", False, True, "")

            For Each dr In Me.TablaVentas.Rows
                ' Fixed widths keep keys unambiguous and sortable as strings. Example: PLU 123
                ' with TyCD1 5, TyCD2 0 and TyCD3 12 gives "0000000000123" & "005" & "000" &
                ' "012".
                dr.Todas_TyC = dr.PLU.ToString.PadLeft(13, "0"c) & dr.TyCD1.ToString.PadLeft(3, "0"c) & dr.TyCD2.ToString.PadLeft(3, "0"c) & dr.TyCD3.ToString.PadLeft(3, "0"c)
            Next

            ' Pos stays -1 when no rows were loaded, so the summing loop below runs zero times and
            ' an empty listing is bound.
            Dim Pos As Integer = -1
            Dim ValorAnterior As String = ""
            Dim Todas_TyC() As String = Nothing
            Dim ArticuloDescripcion() As String = Nothing
            Dim TyCD1() As String = Nothing
            Dim TyCD2() As String = Nothing
            Dim TyCD3() As String = Nothing
            Dim Art() As Decimal = Nothing
            Dim U1 As String
            Dim U2 As String
            Dim U3 As String
            ' Sorting by the key puts equal keys next to each other, so comparing with the
            ' previous key records each combination exactly once.
            For Each dr In Me.TablaVentas.Select("", "Todas_TyC")
                If dr.Todas_TyC <> ValorAnterior Then
                    ValorAnterior = dr.Todas_TyC : Pos += 1
                    ' The first key allocates the arrays; later keys grow them by one with
                    ' Preserve so earlier entries are kept.
                    If Pos = 0 Then
                        ReDim Todas_TyC(0)
                        ReDim ArticuloDescripcion(0)
                        ReDim TyCD1(0)
                        ReDim TyCD2(0)
                        ReDim TyCD3(0)
                        ReDim Art(0)
                    Else
                        ReDim Preserve Todas_TyC(Pos)
                        ReDim Preserve ArticuloDescripcion(Pos)
                        ReDim Preserve TyCD1(Pos)
                        ReDim Preserve TyCD2(Pos)
                        ReDim Preserve TyCD3(Pos)
                        ReDim Preserve Art(Pos)
                    End If
                    Todas_TyC(Pos) = ValorAnterior
                    ' Description and the three Expr texts come from the first row of each group;
                    ' null Expr values become empty strings.
                    ArticuloDescripcion(Pos) = dr.Descripcion
                    If dr.IsExpr1Null Then
                        U1 = ""
                    Else
                        U1 = dr.Expr1
                    End If
                    If dr.IsExpr2Null Then
                        U2 = ""
                    Else
                        U2 = dr.Expr2
                    End If
                    If dr.IsExpr3Null Then
                        U3 = ""
                    Else
                        U3 = dr.Expr3
                    End If
                    TyCD1(Pos) = U1
                    TyCD2(Pos) = U2
                    TyCD3(Pos) = U3
                    Art(Pos) = dr.PLU
                End If
            Next dr

            ' For each collected key, re-selects its rows from TablaVentas and totals their
            ' Unidades.
            For P As Integer = 0 To Pos
                For Each dr In Me.TablaVentas.Select("Todas_TyC = '" & Todas_TyC(P) & "'")
                    Unidades += dr.Unidades
                Next dr
                ' Columns the listing does not use are filled with zeros, zSQL.FechaMinima and an
                ' empty string.
                Me.TablaListado.AddVistaVentasTpvTycRow(Art(P), Unidades, ArticuloDescripcion(P), 0, zSQL.FechaMinima, TyCD1(P), TyCD2(P), TyCD3(P), 0, 0, 0, 0, 0, "")
                ' Resetting here keeps each group's total from carrying over into the next key.
                Unidades = 0
            Next


            EnlazarListado(Me.TablaListado)

        End Sub
#End Region

    End Class
End Class
