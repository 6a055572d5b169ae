' Two report data generators build tables and bind them through the inherited listing helpers. The
' article profile report reads Articulos_Perfil rows whose profile and article codes fall inside
' the requested ranges and that have at least one filled description or non-zero price among the
' proportion columns. It binds them as the main listing and adds the terminal-profile table, read
' with no condition, as the sublisting named sPerfil. The cash count report reads cash-count
' headers by terminal and date range and sums entry and exit amounts per shift from Caja_Lineas.
' It then emits one general row for each shift whose state is above zero, numbered consecutively
' across the whole report.
Imports CapaUtil

Partial Public Class SalesReports

    ''' <summary>
    ''' Lists article profiles that carry extra proportion data, bound with a sublisting of terminal
    ''' profiles.
    ''' </summary>
    Public Class ArticleProfileReport
        Inherits SalesReports3.ListingReportBase

        ''' <summary>
        ''' Builds one condition, runs two reads through the inherited adapter Ta, then binds. The
        ''' binding calls come last so they receive filled tables.
        ''' </summary>
        Protected Overrides Sub GenerarDatos()
            Dim Tabla As New DataTable()
            Dim Tabla2 As New DataTable()
            Dim Sql As String
            ' Column name spliced into every article range test. The ordering string passed to
            ' FillMasivo names Cod_Articulo literally, so changing this variable changes the
            ' condition but not the sort.
            Dim CampoArticulo As String
            ' Typed table for terminal profiles, loaded without any of the report's ranges.
            Dim TerminalPerfil As New CapaDatos.DsPerfilesArticulos.Perfiles_TerminalDataTable

            CampoArticulo = "Cod_Articulo"

            ' Every OR block repeats the same profile and article ranges and adds one column test.
            ' The whole expression therefore means: profile in range AND article in range AND at
            ' least one of the 48 tested columns is set. Only suffixes 2 to 9 are tested, so
            ' suffix 1 never decides inclusion. With 48 blocks, ParametroSQL is called 192 times.
            ' In SQL a NULL column fails both <> '' and <> 0, so only stored non-empty text or a
            ' non-zero price counts.
            Sql = "(Perfil >= " & ParametroSQL("PerfilInicial") & " AND Perfil <= " & ParametroSQL("PerfilFinal") & " AND " & CampoArticulo & " >= " & ParametroSQL("ArticuloInicial") & " AND " & CampoArticulo & " <= " & ParametroSQL("ArticuloFinal") & " AND Descripcion_Proporcion_2 <> '')"
            Sql = Sql & " OR (Perfil >= " & ParametroSQL("PerfilInicial") & " AND Perfil <= " & ParametroSQL("PerfilFinal") & " AND " & CampoArticulo & " >= " & ParametroSQL("ArticuloInicial") & " AND " & CampoArticulo & " <= " & ParametroSQL("ArticuloFinal") & " AND Descripcion_Proporcion_3 <> '')"
            Sql = Sql & " OR (Perfil >= " & ParametroSQL("PerfilInicial") & " AND Perfil <= " & ParametroSQL("PerfilFinal") & " AND " & CampoArticulo & " >= " & ParametroSQL("ArticuloInicial") & " AND " & CampoArticulo & " <= " & ParametroSQL("ArticuloFinal") & " AND Descripcion_Proporcion_4 <> '')"
            Sql = Sql & " OR (Perfil >= " & ParametroSQL("PerfilInicial") & " AND Perfil <= " & ParametroSQL("PerfilFinal") & " AND " & CampoArticulo & " >= " & ParametroSQL("ArticuloInicial") & " AND " & CampoArticulo & " <= " & ParametroSQL("ArticuloFinal") & " AND Descripcion_Proporcion_5 <> '')"
            Sql = Sql & " OR (Perfil >= " & ParametroSQL("PerfilInicial") & " AND Perfil <= " & ParametroSQL("PerfilFinal") & " AND " & CampoArticulo & " >= " & ParametroSQL("ArticuloInicial") & " AND " & CampoArticulo & " <= " & ParametroSQL("ArticuloFinal") & " AND Descripcion_Proporcion_6 <> '')"
            Sql = Sql & " OR (Perfil >= " & ParametroSQL("PerfilInicial") & " AND Perfil <= " & ParametroSQL("PerfilFinal") & " AND " & CampoArticulo & " >= " & ParametroSQL("ArticuloInicial") & " AND " & CampoArticulo & " <= " & ParametroSQL("ArticuloFinal") & " AND Descripcion_Proporcion_7 <> '')"
            Sql = Sql & " OR (Perfil >= " & ParametroSQL("PerfilInicial") & " AND Perfil <= " & ParametroSQL("PerfilFinal") & " AND " & CampoArticulo & " >= " & ParametroSQL("ArticuloInicial") & " AND " & CampoArticulo & " <= " & ParametroSQL("ArticuloFinal") & " AND Descripcion_Proporcion_8 <> '')"
            ' Last description block. The eight description tests use '' because they compare
            ' text, while the price blocks below compare numbers with 0.
            Sql = Sql & " OR (Perfil >= " & ParametroSQL("PerfilInicial") & " AND Perfil <= " & ParametroSQL("PerfilFinal") & " AND " & CampoArticulo & " >= " & ParametroSQL("ArticuloInicial") & " AND " & CampoArticulo & " <= " & ParametroSQL("ArticuloFinal") & " AND Descripcion_Proporcion_9 <> '')"
            'PVP
            Sql = Sql & " OR (Perfil >= " & ParametroSQL("PerfilInicial") & " AND Perfil <= " & ParametroSQL("PerfilFinal") & " AND " & CampoArticulo & " >= " & ParametroSQL("ArticuloInicial") & " AND " & CampoArticulo & " <= " & ParametroSQL("ArticuloFinal") & " AND PVP1_Proporcion_2 <> 0)"
            ' Price columns follow the pattern PVPn_Proporcion_m, with n from 1 to 5 and m from 2
            ' to 9, giving eight blocks per price set. For example, an in-range article whose only
            ' non-zero field is PVP3_Proporcion_5 matches through a single block further down.
            Sql = Sql & " OR (Perfil >= " & ParametroSQL("PerfilInicial") & " AND Perfil <= " & ParametroSQL("PerfilFinal") & " AND " & CampoArticulo & " >= " & ParametroSQL("ArticuloInicial") & " AND " & CampoArticulo & " <= " & ParametroSQL("ArticuloFinal") & " AND PVP1_Proporcion_3 <> 0)"
            Sql = Sql & " OR (Perfil >= " & ParametroSQL("PerfilInicial") & " AND Perfil <= " & ParametroSQL("PerfilFinal") & " AND " & CampoArticulo & " >= " & ParametroSQL("ArticuloInicial") & " AND " & CampoArticulo & " <= " & ParametroSQL("ArticuloFinal") & " AND PVP1_Proporcion_4 <> 0)"
            Sql = Sql & " OR (Perfil >= " & ParametroSQL("PerfilInicial") & " AND Perfil <= " & ParametroSQL("PerfilFinal") & " AND " & CampoArticulo & " >= " & ParametroSQL("ArticuloInicial") & " AND " & CampoArticulo & " <= " & ParametroSQL("ArticuloFinal") & " AND PVP1_Proporcion_5 <> 0)"
            Sql = Sql & " OR (Perfil >= " & ParametroSQL("PerfilInicial") & " AND Perfil <= " & ParametroSQL("PerfilFinal") & " AND " & CampoArticulo & " >= " & ParametroSQL("ArticuloInicial") & " AND " & CampoArticulo & " <= " & ParametroSQL("ArticuloFinal") & " AND PVP1_Proporcion_6 <> 0)"
            Sql = Sql & " OR (Perfil >= " & ParametroSQL("PerfilInicial") & " AND Perfil <= " & ParametroSQL("PerfilFinal") & " AND " & CampoArticulo & " >= " & ParametroSQL("ArticuloInicial") & " AND " & CampoArticulo & " <= " & ParametroSQL("ArticuloFinal") & " AND PVP1_Proporcion_7 <> 0)"
            Sql = Sql & " OR (Perfil >= " & ParametroSQL("PerfilInicial") & " AND Perfil <= " & ParametroSQL("PerfilFinal") & " AND " & CampoArticulo & " >= " & ParametroSQL("ArticuloInicial") & " AND " & CampoArticulo & " <= " & ParametroSQL("ArticuloFinal") & " AND PVP1_Proporcion_8 <> 0)"
            Sql = Sql & " OR (Perfil >= " & ParametroSQL("PerfilInicial") & " AND Perfil <= " & ParametroSQL("PerfilFinal") & " AND " & CampoArticulo & " >= " & ParametroSQL("ArticuloInicial") & " AND " & CampoArticulo & " <= " & ParametroSQL("ArticuloFinal") & " AND PVP1_Proporcion_9 <> 0)"
            Sql = Sql & " OR (Perfil >= " & ParametroSQL("PerfilInicial") & " AND Perfil <= " & ParametroSQL("PerfilFinal") & " AND " & CampoArticulo & " >= " & ParametroSQL("ArticuloInicial") & " AND " & CampoArticulo & " <= " & ParametroSQL("ArticuloFinal") & " AND PVP2_Proporcion_2 <> 0)"
            Sql = Sql & " OR (Perfil >= " & ParametroSQL("PerfilInicial") & " AND Perfil <= " & ParametroSQL("PerfilFinal") & " AND " & CampoArticulo & " >= " & ParametroSQL("ArticuloInicial") & " AND " & CampoArticulo & " <= " & ParametroSQL("ArticuloFinal") & " AND PVP2_Proporcion_3 <> 0)"
            Sql = Sql & " OR (Perfil >= " & ParametroSQL("PerfilInicial") & " AND Perfil <= " & ParametroSQL("PerfilFinal") & " AND " & CampoArticulo & " >= " & ParametroSQL("ArticuloInicial") & " AND " & CampoArticulo & " <= " & ParametroSQL("ArticuloFinal") & " AND PVP2_Proporcion_4 <> 0)"
            Sql = Sql & " OR (Perfil >= " & ParametroSQL("PerfilInicial") & " AND Perfil <= " & ParametroSQL("PerfilFinal") & " AND " & CampoArticulo & " >= " & ParametroSQL("ArticuloInicial") & " AND " & CampoArticulo & " <= " & ParametroSQL("ArticuloFinal") & " AND PVP2_Proporcion_5 <> 0)"
            Sql = Sql & " OR (Perfil >= " & ParametroSQL("PerfilInicial") & " AND Perfil <= " & ParametroSQL("PerfilFinal") & " AND " & CampoArticulo & " >= " & ParametroSQL("ArticuloInicial") & " AND " & CampoArticulo & " <= " & ParametroSQL("ArticuloFinal") & " AND PVP2_Proporcion_6 <> 0)"
            Sql = Sql & " OR (Perfil >= " & ParametroSQL("PerfilInicial") & " AND Perfil <= " & ParametroSQL("PerfilFinal") & " AND " & CampoArticulo & " >= " & ParametroSQL("ArticuloInicial") & " AND " & CampoArticulo & " <= " & ParametroSQL("ArticuloFinal") & " AND PVP2_Proporcion_7 <> 0)"
            Sql = Sql & " OR (Perfil >= " & ParametroSQL("PerfilInicial") & " AND Perfil <= " & ParametroSQL("PerfilFinal") & " AND " & CampoArticulo & " >= " & ParametroSQL("ArticuloInicial") & " AND " & CampoArticulo & " <= " & ParametroSQL("ArticuloFinal") & " AND PVP2_Proporcion_8 <> 0)"
            Sql = Sql & " OR (Perfil >= " & ParametroSQL("PerfilInicial") & " AND Perfil <= " & ParametroSQL("PerfilFinal") & " AND " & CampoArticulo & " >= " & ParametroSQL("ArticuloInicial") & " AND " & CampoArticulo & " <= " & ParametroSQL("ArticuloFinal") & " AND PVP2_Proporcion_9 <> 0)"
            ' Third price set, same eight suffixes. A row matching several blocks is still one
            ' row, because the OR is evaluated once per row.
            Sql = Sql & " OR (Perfil >= " & ParametroSQL("PerfilInicial") & " AND Perfil <= " & ParametroSQL("PerfilFinal") & " AND " & CampoArticulo & " >= " & ParametroSQL("ArticuloInicial") & " AND " & CampoArticulo & " <= " & ParametroSQL("ArticuloFinal") & " AND PVP3_Proporcion_2 <> 0)"
            Sql = Sql & " OR (Perfil >= " & ParametroSQL("PerfilInicial") & " AND Perfil <= " & ParametroSQL("PerfilFinal") & " AND " & CampoArticulo & " >= " & ParametroSQL("ArticuloInicial") & " AND " & CampoArticulo & " <= " & ParametroSQL("ArticuloFinal") & " AND PVP3_Proporcion_3 <> 0)"
            Sql = Sql & " OR (Perfil >= " & ParametroSQL("PerfilInicial") & " AND Perfil <= " & ParametroSQL("PerfilFinal") & " AND " & CampoArticulo & " >= " & ParametroSQL("ArticuloInicial") & " AND " & CampoArticulo & " <= " & ParametroSQL("ArticuloFinal") & " AND PVP3_Proporcion_4 <> 0)"
            Sql = Sql & " OR (Perfil >= " & ParametroSQL("PerfilInicial") & " AND Perfil <= " & ParametroSQL("PerfilFinal") & " AND " & CampoArticulo & " >= " & ParametroSQL("ArticuloInicial") & " AND " & CampoArticulo & " <= " & ParametroSQL("ArticuloFinal") & " AND PVP3_Proporcion_5 <> 0)"
            Sql = Sql & " OR (Perfil >= " & ParametroSQL("PerfilInicial") & " AND Perfil <= " & ParametroSQL("PerfilFinal") & " AND " & CampoArticulo & " >= " & ParametroSQL("ArticuloInicial") & " AND " & CampoArticulo & " <= " & ParametroSQL("ArticuloFinal") & " AND PVP3_Proporcion_6 <> 0)"
            Sql = Sql & " OR (Perfil >= " & ParametroSQL("PerfilInicial") & " AND Perfil <= " & ParametroSQL("PerfilFinal") & " AND " & CampoArticulo & " >= " & ParametroSQL("ArticuloInicial") & " AND " & CampoArticulo & " <= " & ParametroSQL("ArticuloFinal") & " AND PVP3_Proporcion_7 <> 0)"
            Sql = Sql & " OR (Perfil >= " & ParametroSQL("PerfilInicial") & " AND Perfil <= " & ParametroSQL("PerfilFinal") & " AND " & CampoArticulo & " >= " & ParametroSQL("ArticuloInicial") & " AND " & CampoArticulo & " <= " & ParametroSQL("ArticuloFinal") & " AND PVP3_Proporcion_8 <> 0)"
            Sql = Sql & " OR (Perfil >= " & ParametroSQL("PerfilInicial") & " AND Perfil <= " & ParametroSQL("PerfilFinal") & " AND " & CampoArticulo & " >= " & ParametroSQL("ArticuloInicial") & " AND " & CampoArticulo & " <= " & ParametroSQL("ArticuloFinal") & " AND PVP3_Proporcion_9 <> 0)"
            Sql = Sql & " OR (Perfil >= " & ParametroSQL("PerfilInicial") & " AND Perfil <= " & ParametroSQL("PerfilFinal") & " AND " & CampoArticulo & " >= " & ParametroSQL("ArticuloInicial") & " AND " & CampoArticulo & " <= " & ParametroSQL("ArticuloFinal") & " AND PVP4_Proporcion_2 <> 0)"
            Sql = Sql & " OR (Perfil >= " & ParametroSQL("PerfilInicial") & " AND Perfil <= " & ParametroSQL("PerfilFinal") & " AND " & CampoArticulo & " >= " & ParametroSQL("ArticuloInicial") & " AND " & CampoArticulo & " <= " & ParametroSQL("ArticuloFinal") & " AND PVP4_Proporcion_3 <> 0)"
            Sql = Sql & " OR (Perfil >= " & ParametroSQL("PerfilInicial") & " AND Perfil <= " & ParametroSQL("PerfilFinal") & " AND " & CampoArticulo & " >= " & ParametroSQL("ArticuloInicial") & " AND " & CampoArticulo & " <= " & ParametroSQL("ArticuloFinal") & " AND PVP4_Proporcion_4 <> 0)"
            Sql = Sql & " OR (Perfil >= " & ParametroSQL("PerfilInicial") & " AND Perfil <= " & ParametroSQL("PerfilFinal") & " AND " & CampoArticulo & " >= " & ParametroSQL("ArticuloInicial") & " AND " & CampoArticulo & " <= " & ParametroSQL("ArticuloFinal") & " AND PVP4_Proporcion_5 <> 0)"
            Sql = Sql & " OR (Perfil >= " & ParametroSQL("PerfilInicial") & " AND Perfil <= " & ParametroSQL("PerfilFinal") & " AND " & CampoArticulo & " >= " & ParametroSQL("ArticuloInicial") & " AND " & CampoArticulo & " <= " & ParametroSQL("ArticuloFinal") & " AND PVP4_Proporcion_6 <> 0)"
            Sql = Sql & " OR (Perfil >= " & ParametroSQL("PerfilInicial") & " AND Perfil <= " & ParametroSQL("PerfilFinal") & " AND " & CampoArticulo & " >= " & ParametroSQL("ArticuloInicial") & " AND " & CampoArticulo & " <= " & ParametroSQL("ArticuloFinal") & " AND PVP4_Proporcion_7 <> 0)"
            Sql = Sql & " OR (Perfil >= " & ParametroSQL("PerfilInicial") & " AND Perfil <= " & ParametroSQL("PerfilFinal") & " AND " & CampoArticulo & " >= " & ParametroSQL("ArticuloInicial") & " AND " & CampoArticulo & " <= " & ParametroSQL("ArticuloFinal") & " AND PVP4_Proporcion_8 <> 0)"
            Sql = Sql & " OR (Perfil >= " & ParametroSQL("PerfilInicial") & " AND Perfil <= " & ParametroSQL("PerfilFinal") & " AND " & CampoArticulo & " >= " & ParametroSQL("ArticuloInicial") & " AND " & CampoArticulo & " <= " & ParametroSQL("ArticuloFinal") & " AND PVP4_Proporcion_9 <> 0)"
            ' Last price set. To add a column to the criteria, add another full block with both
            ' ranges repeated, because the ranges are not factored out of the ORs.
            Sql = Sql & " OR (Perfil >= " & ParametroSQL("PerfilInicial") & " AND Perfil <= " & ParametroSQL("PerfilFinal") & " AND " & CampoArticulo & " >= " & ParametroSQL("ArticuloInicial") & " AND " & CampoArticulo & " <= " & ParametroSQL("ArticuloFinal") & " AND PVP5_Proporcion_2 <> 0)"
            Sql = Sql & " OR (Perfil >= " & ParametroSQL("PerfilInicial") & " AND Perfil <= " & ParametroSQL("PerfilFinal") & " AND " & CampoArticulo & " >= " & ParametroSQL("ArticuloInicial") & " AND " & CampoArticulo & " <= " & ParametroSQL("ArticuloFinal") & " AND PVP5_Proporcion_3 <> 0)"
            Sql = Sql & " OR (Perfil >= " & ParametroSQL("PerfilInicial") & " AND Perfil <= " & ParametroSQL("PerfilFinal") & " AND " & CampoArticulo & " >= " & ParametroSQL("ArticuloInicial") & " AND " & CampoArticulo & " <= " & ParametroSQL("ArticuloFinal") & " AND PVP5_Proporcion_4 <> 0)"
            Sql = Sql & " OR (Perfil >= " & ParametroSQL("PerfilInicial") & " AND Perfil <= " & ParametroSQL("PerfilFinal") & " AND " & CampoArticulo & " >= " & ParametroSQL("ArticuloInicial") & " AND " & CampoArticulo & " <= " & ParametroSQL("ArticuloFinal") & " AND PVP5_Proporcion_5 <> 0)"
            Sql = Sql & " OR (Perfil >= " & ParametroSQL("PerfilInicial") & " AND Perfil <= " & ParametroSQL("PerfilFinal") & " AND " & CampoArticulo & " >= " & ParametroSQL("ArticuloInicial") & " AND " & CampoArticulo & " <= " & ParametroSQL("ArticuloFinal") & " AND PVP5_Proporcion_6 <> 0)"
            Sql = Sql & " OR (Perfil >= " & ParametroSQL("PerfilInicial") & " AND Perfil <= " & ParametroSQL("PerfilFinal") & " AND " & CampoArticulo & " >= " & ParametroSQL("ArticuloInicial") & " AND " & CampoArticulo & " <= " & ParametroSQL("ArticuloFinal") & " AND PVP5_Proporcion_7 <> 0)"
            Sql = Sql & " OR (Perfil >= " & ParametroSQL("PerfilInicial") & " AND Perfil <= " & ParametroSQL("PerfilFinal") & " AND " & CampoArticulo & " >= " & ParametroSQL("ArticuloInicial") & " AND " & CampoArticulo & " <= " & ParametroSQL("ArticuloFinal") & " AND PVP5_Proporcion_8 <> 0)"
            Sql = Sql & " OR (Perfil >= " & ParametroSQL("PerfilInicial") & " AND Perfil <= " & ParametroSQL("PerfilFinal") & " AND " & CampoArticulo & " >= " & ParametroSQL("ArticuloInicial") & " AND " & CampoArticulo & " <= " & ParametroSQL("ArticuloFinal") & " AND PVP5_Proporcion_9 <> 0)"

            ' Passes all columns, the condition built above and Perfil,Cod_Articulo as the
            ' ordering. This groups the listing by profile and then by article.
            Ta.FillMasivo(Tabla, "*", "Articulos_Perfil", Sql, "Perfil,Cod_Articulo", False, True, "")
            ' Empty condition and ordering strings, so every terminal-profile row is loaded
            ' regardless of the report ranges.
            Ta.FillMasivo(TerminalPerfil, "*", "Perfiles_Terminal", "", "", False, True, "")

            EnlazarListado(Tabla)
            ' The sublisting is registered under the name sPerfil. Anything that looks it up must
            ' use that exact name.
            EnlazarSublistado("sPerfil", TerminalPerfil)
        End Sub

    End Class

    ''' <summary>
    ''' Builds a per-shift cash summary with one output row for each active shift of each cash-count
    ''' record in range.
    ''' </summary>
    Public Class CashCountReport2
        Inherits ParameterListing

        ''' <summary>
        ''' Reads headers with TaEsc, runs scalar sums with Ta, collects rows in Tabla and binds
        ''' only after every header has been processed.
        ''' </summary>
        Protected Overrides Sub GenerarDatos()
            Dim TablaFp As New DsInformes.FpDataTable()
            Dim Tabla As New DsInformes.GeneralDataTable()
            ' Holds the cash-count headers. Each row carries state, deposit and total cash columns
            ' for shifts 1 to 5.
            Dim TablaCaj As New CapaDatos.DsCaja.Caja_ArqueoDataTable()
            Dim RegCaj As CapaDatos.DsCaja.Caja_ArqueoRow
            Dim Sql As String
            ' Parts of the yyyyMMdd literal that is compared with Caja_Lineas.Fecha.
            Dim DiaS, MesS, AnyoS As String
            Dim TaEsc = New zTableAdapter()
            ' Declared with upper bound 5, so indices 0 to 5 exist. The shift loops use 1 to 5,
            ' leaving index 0 unused. Slots 1 to 5 are overwritten for every header, so no totals
            ' carry over from the previous record.
            Dim EfectivoSalidaT(5), EfectivoEntradaT(5) As Decimal
            Dim Turno As Integer
            Dim Scalar As Object
            Dim Ta = New zTableAdapter()
            ' Running row number across all headers and shifts. It advances only when a row is
            ' added, so the numbering has no gaps for skipped shifts.
            Dim Indice As Integer = 0
            Dim Terminal As String

            ' Both ranges are inclusive at each end.
            Sql = "Terminal >= " & ParametroSQL("TerminalInicial") & " AND Terminal <= " & ParametroSQL("TerminalFinal") & " AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal")
            ' Headers come back sorted by Terminal, so output rows follow terminal order and then
            ' shift number within each header.
            TaEsc.Fill(TablaCaj, "*", "Caja_Arqueo", Sql, "Terminal", False, True, "")

            For Each RegCaj In TablaCaj.Rows
                ' Day and month are padded to two digits: day 7 becomes 07 and month 11 stays 11.
                ' The literal is therefore year, then MM, then DD. The year is not padded.
                DiaS = RegCaj.Fecha.Day.ToString().PadLeft(2, "0"c)
                MesS = RegCaj.Fecha.Month.ToString().PadLeft(2, "0"c)
                AnyoS = RegCaj.Fecha.Year.ToString()
                ' Ten scalar queries run per header, five for entries and five for exits, even for
                ' shifts whose state later excludes them.
                For Turno = 1 To 5
                    Sql = "SELECT SUM(Importe_Entrada) FROM Caja_Lineas " & vbCrLf
                    ' Turno is compared as a quoted string. Lines with Num_Concepto 999 are left
                    ' out of the sum. The terminal value is taken straight from the header row.
                    Sql = Sql & "WHERE Terminal = '" & RegCaj.Terminal.ToString() & "' AND Fecha = '" & AnyoS & MesS & DiaS & "' AND Turno = '" & Turno.ToString() & "' AND Num_Concepto <> 999"
                    Scalar = Ta.EjecutarEscalar(Sql)

                    ' SUM over no matching lines yields a database NULL. A missing result or
                    ' DBNull becomes 0, so an empty shift reports zero entries instead of failing
                    ' the cast.
                    If Not Scalar Is Nothing AndAlso Not Scalar.GetType() Is GetType(DBNull) Then
                        EfectivoEntradaT(Turno) = CType(Scalar, Decimal)
                    Else
                        EfectivoEntradaT(Turno) = 0
                    End If
                Next

                ' Same shape as the entry loop but sums Importe_Salida. Both loops must keep the
                ' same terminal, date, shift and concept conditions, or entries and exits would
                ' cover different sets of lines.
                For Turno = 1 To 5
                    Sql = "SELECT SUM(Importe_Salida) FROM Caja_Lineas " & vbCrLf
                    Sql = Sql & "WHERE Terminal = '" & RegCaj.Terminal.ToString() & "' AND Fecha =  '" & AnyoS & MesS & DiaS & "' AND Turno = '" & Turno.ToString() & "' AND Num_Concepto <> 999"
                    Scalar = Ta.EjecutarEscalar(Sql)

                    If Not Scalar Is Nothing AndAlso Not Scalar.GetType() Is GetType(DBNull) Then
                        EfectivoSalidaT(Turno) = CType(Scalar, Decimal)
                    Else
                        EfectivoSalidaT(Turno) = 0
                    End If
                Next

                ' Looked up once per header and reused for all of its shift rows.
                Terminal = TerminalMaintenanceValidator.ObtenerDescripcionTerminal(RegCaj.Terminal)

                ' Only a state greater than zero produces a row. A zero or negative state skips
                ' the shift and discards the sums already computed for it. For example, states 1,
                ' 0, 2, 0, 0 emit rows for shifts 1 and 3, with Indice values n and n+1.
                If RegCaj.Estado_T1 > 0 Then
                    ' AddGeneralRow is positional. The arguments are: index, date, deposit,
                    ' entries, exits, total cash, terminal code, shift number, nine zero numeric
                    ' fields, terminal description, the shift label and eight empty strings.
                    Tabla.AddGeneralRow(Indice, RegCaj.Fecha, RegCaj.Deposito_T1, EfectivoEntradaT(1), EfectivoSalidaT(1), RegCaj.Total_Efectivo_T1, RegCaj.Terminal, 1, 0, 0, 0, 0, 0, 0, 0, 0, 0, Terminal, "TURNO 1", "", "", "", "", "", "", "", "")
                    Indice += 1
                End If

                If RegCaj.Estado_T2 > 0 Then
                    ' Shift 2 reads only the T2 columns and array slot 2. Mixing suffixes here
                    ' would combine data from different shifts in one row.
                    Tabla.AddGeneralRow(Indice, RegCaj.Fecha, RegCaj.Deposito_T2, EfectivoEntradaT(2), EfectivoSalidaT(2), RegCaj.Total_Efectivo_T2, RegCaj.Terminal, 2, 0, 0, 0, 0, 0, 0, 0, 0, 0, Terminal, "TURNO 2", "", "", "", "", "", "", "", "")
                    Indice += 1
                End If

                If RegCaj.Estado_T3 > 0 Then
                    Tabla.AddGeneralRow(Indice, RegCaj.Fecha, RegCaj.Deposito_T3, EfectivoEntradaT(3), EfectivoSalidaT(3), RegCaj.Total_Efectivo_T3, RegCaj.Terminal, 3, 0, 0, 0, 0, 0, 0, 0, 0, 0, Terminal, "TURNO 3", "", "", "", "", "", "", "", "")
                    Indice += 1
                End If

                If RegCaj.Estado_T4 > 0 Then
                    Tabla.AddGeneralRow(Indice, RegCaj.Fecha, RegCaj.Deposito_T4, EfectivoEntradaT(4), EfectivoSalidaT(4), RegCaj.Total_Efectivo_T4, RegCaj.Terminal, 4, 0, 0, 0, 0, 0, 0, 0, 0, 0, Terminal, "TURNO 4", "", "", "", "", "", "", "", "")
                    Indice += 1
                End If

                If RegCaj.Estado_T5 > 0 Then
                    ' Fifth and last shift block, following the same rule that shift n uses
                    ' Estado_Tn, Deposito_Tn, Total_Efectivo_Tn and slot n.
                    Tabla.AddGeneralRow(Indice, RegCaj.Fecha, RegCaj.Deposito_T5, EfectivoEntradaT(5), EfectivoSalidaT(5), RegCaj.Total_Efectivo_T5, RegCaj.Terminal, 5, 0, 0, 0, 0, 0, 0, 0, 0, 0, Terminal, "TURNO 5", "", "", "", "", "", "", "", "")
                    Indice += 1
                End If
            Next

            ' Bound after the loop, so the listing receives every row at once. When no headers
            ' fall in range it gets an empty table.
            EnlazarListado(Tabla)
        End Sub

    End Class

End Class
