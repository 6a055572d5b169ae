' Imports stock data from delimited text files named on an import-settings row: opening stock per
' warehouse, and minimum/maximum stock levels per article and warehouse. ImportOpeningStock reads
' grouped records. A "C" line checks a warehouse and an article and adds units to that article's
' opening-stock line. The "L" lines after it add units to sublines keyed by three dimension ids or
' by a lot, and an "S" line saves the warehouse's opening-stock document. ImportMinMaxStock reads
' one record per line and sets or creates the article's stock row for a warehouse. In both, a
' rejected line is skipped, with a message in the report log when reporting is on.
Imports System.Windows.Forms
Imports CapaUtil
Imports Traducs

Partial Public Class ArticleImporter2

#Region "Importaciones"

    ''' <summary>
    ''' The parameter c is passed only to EventLogger.WriteLog. Import errors never stop the run
    ''' once the file passes the whole-text checks; each bad line is reported and skipped.
    ''' </summary>
    Public Shared Sub ImportOpeningStock(ByVal a As CapaDatos.DsImportaciones.DTImportRow, ByVal c As Boolean)
        Dim d As Boolean = a.Rapport
        Dim e As String = a.FicheroRapport
        Dim i As String = a.FicheroSITyC
        Dim k As Boolean = a.SICrearAlmacenTyC
        ' The resolved separator splits every record below; the same setting also feeds
        ' ValidateLineFormat.
        Dim l As String = ResolveSeparator(a.Separador)

        ' A missing file returns before the report log is opened, so nothing is recorded for that
        ' case.
        If Not (My.Computer.FileSystem.FileExists(i)) Then Exit Sub

        If d Then
            ' Every later WriteRapportLine call is guarded by d, so with reporting off all
            ' rejections are silent.
            EventLogger.WriteLog(e, c)
        End If

        Dim p As String

        Dim s As String
        Dim v() As String

        Dim id As New CapaDatos.DsArticulos.ArticulosDataTable
        Dim ta As New CapaUtil.zTableAdapter

        ' tac holds one warehouse's opening-stock document at a time. Its Lin(1) table holds one
        ' line per article, and Lin(3) holds the sublines per dimension combination. The same
        ' instance is reloaded or restarted as the warehouse code changes.
        Dim tac As New InitialStockLoader(True)

        Dim dta As New CapaUtil.zTableAdapter

        Dim idrow As CapaDatos_Stocks.DsStockInicial.StockInicial_LineasRow

        Dim it As New CapaDatos_Stocks.DsAlmacenes.AlmacenesDataTable

        Dim itRow As CapaDatos_Stocks.DsAlmacenes.AlmacenesRow

        Dim ittRow As CapaDatos.DsArticulos.Articulos_TyC_DefinicionRow

        Dim odn As CapaDatos_Stocks.DsStockInicial.StockInicial_Sublineas_TyCRow

        Dim alr As New WarehouseLookup

        ' tump is reused for every C line: Leer loads the article, and its Lin(7) table supplies
        ' the dimension definitions that L lines are matched against.
        Dim tump As New ArticuloMantenimiento(False, False, False, False, False, False, True, False, False, False, False)

        Dim ctmp As String = ""

        Dim mensaje As String = ""

        ta.Fill(id, "Codigo", "Articulos", "", "Codigo", True, True, "")

        ' The warehouse table serves as an in-memory lookup for FindByCodigo, and it is extended
        ' when a warehouse is created below.
        dta.Fill(it, "Codigo", "Almacenes", "", "Codigo", True, True, "")

        Try
            ' The file is read with code page 1252; a read failure is reported with the file name
            ' and ends the import.
            p = CapaUtil.zClsAplicacion.FileSystemVB6.ReadAllTextVB6(i, 1252)
        Catch ex As Exception
            If d Then
                EventLogger.WriteRapportLine(String.Format(Traduc(14775), i))
            End If
            Exit Sub
        End Try

        ' Trailing CR/LF characters are removed so the split below does not end with an empty
        ' element.
        p = p.TrimEnd(ChrW(13), ChrW(10))

        Dim t() As String = Split(p, vbCrLf)

        ' Header and line format are checked on the whole text before any record is applied, so a
        ' failing file changes nothing.
        mensaje = ValidateHeader(p)
        If mensaje <> "" Then
            If d Then
                EventLogger.WriteRapportLine(String.Format(mensaje))
            End If
            Exit Sub
        End If

        mensaje = ValidateLineFormat(p, l)
        If mensaje <> "" Then
            If d Then
                EventLogger.WriteRapportLine(String.Format(mensaje))
            End If
            Exit Sub
        End If

        ' These values carry state from a C line to the L and S lines that follow it: warehouse,
        ' article, units, parent line number, and solect, the running total of L quantities.
        Dim almacen As Decimal

        Dim codart As Decimal

        Dim cant As Decimal

        Dim solect As Decimal

        Dim tyc1 As Decimal
        Dim tyc2 As Decimal
        Dim tyc3 As Decimal

        Dim activoTyc As Integer

        Dim articuloLinea As Decimal

        Dim importeLotes As Decimal
        Dim indicadorLote As Boolean
        Dim loteD1 As Decimal
        Dim loteD2 As Decimal
        Dim loteD3 As Decimal

        ' elal becomes True only when a C line passes every check. L and S lines are ignored while
        ' it is False, so lines after a rejected C line are dropped without their own message.
        Dim elal As Boolean

        Dim x As Integer
        ' Messages use x + 1 so that line numbers in the report start at 1.
        For x = 0 To t.GetUpperBound(0)

            ' DoEvents runs once per line to keep the window responsive during long files.
            Application.DoEvents()

            s = t(x).Trim

            If s = "" Then Continue For
            v = Split(s, l)

            ' C layout: v(1) warehouse code, v(2) article code, v(3) units, v(4) unit price. At
            ' least five fields are required.
            If v(0) = "C" Then

                ' Cleared first, so a C line that fails any check below also disables the L and S
                ' lines that belong to it.
                elal = False

                If v.GetUpperBound(0) < 4 Then
                    If d Then
                        EventLogger.WriteRapportLine(String.Format(Traduc(14776), x + 1, t(x)))
                    End If
                    Continue For
                End If

                ' The warehouse code must be 1 to 6 characters and pass IsNumericoPuro before CDec
                ' converts it.
                If v(1).Length < 1 OrElse v(1).Length > 6 Then
                    If d Then
                        EventLogger.WriteRapportLine(String.Format(Traduc(14777), x + 1, t(x)))
                    End If
                    Continue For
                End If
                If Not zRutinas.IsNumericoPuro(v(1)) Then
                    If d Then
                        EventLogger.WriteRapportLine(String.Format(Traduc(14778), x + 1, t(x)))
                    End If
                    Continue For
                End If

                almacen = CDec(v(1))

                itRow = it.FindByCodigo(almacen)

                ' An unknown warehouse is created only when k is set. Its description is built
                ' from the code, and it is added to the cached table so later lines with the same
                ' code find it instead of creating it again.
                If itRow Is Nothing Then

                    If k Then

                        alr.Nuevo(almacen)
                        alr.Cabecera.Descripcion = String.Format(Traduc(14779), almacen.ToString)
                        alr.RellenaNulosCabecera()

                        If alr.Grabar(False, True, True, True) Then
                            itRow = it.NewAlmacenesRow
                            itRow.Codigo = almacen
                            it.AddAlmacenesRow(itRow)
                        Else
                            If d Then
                                EventLogger.WriteRapportLine(String.Format(Traduc(14780), x + 1, t(x)))
                            End If
                            Continue For

                        End If
                    Else
                        If d Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(14781), x + 1, t(x)))
                        End If
                        Continue For
                    End If
                End If

                ' The article code is limited to 1 to 13 characters and must pass the same numeric
                ' check.
                If v(2).Length < 1 OrElse v(2).Length > 13 Then
                    If d Then
                        EventLogger.WriteRapportLine(String.Format(Traduc(14782), x + 1, t(x)))
                    End If
                    Continue For
                End If

                If Not zRutinas.IsNumericoPuro(v(2)) Then
                    If d Then
                        EventLogger.WriteRapportLine(String.Format(Traduc(14783), x + 1, t(x)))
                    End If
                    Continue For
                End If

                codart = CDec(v(2))

                ' Leer also loads the article flags and dimension definitions used below; a failed
                ' read skips the group.
                If Not tump.Leer(codart) Then
                    If d Then
                        EventLogger.WriteRapportLine(String.Format(Traduc(14784), x + 1, t(x), codart))
                    End If
                    Continue For
                End If

                Dim cantidad As Decimal
                If Not zDecimales.TryParseRenverel(v(3), cantidad) Then
                    If d Then
                        EventLogger.WriteRapportLine(String.Format(Traduc(14785), x + 1, t(x)))
                    End If
                    Continue For
                End If

                cant = CDec(zDecimales.bDec(cantidad, 0))

                Dim precio_unitario As Decimal
                ' The unit price is parsed from v(4) and then converted by FPrecioAlmacen before
                ' it is stored on the line.
                If Not zDecimales.TryParseRenverel(v(4), precio_unitario) Then
                    If d Then
                        EventLogger.WriteRapportLine(String.Format(Traduc(14786), x + 1, t(x)))
                    End If
                    Continue For
                End If

                Dim prci As Decimal = zDecimales.FPrecioAlmacen(precio_unitario)

                ' activoTyc ends as the highest enabled dimension level because the later checks
                ' overwrite it; with levels 1 and 3 enabled and 2 disabled, it is 3, and L lines
                ' must then supply all three.
                activoTyc = 0
                If tump.Article.Activar_DefinicionTyC_1 Then activoTyc = 1
                If tump.Article.Activar_DefinicionTyC_2 Then activoTyc = 2
                If tump.Article.Activar_DefinicionTyC_3 Then activoTyc = 3

                ' Dimension values and the L total are reset per C line so an earlier group cannot
                ' leak into this one.
                solect = 0D
                tyc1 = 0D
                tyc2 = 0D
                tyc3 = 0D

                ' A dimension article must have L lines. If the next line is a bare S, this C line
                ' is rejected; elal stays False, so that S is ignored as well.
                If x < t.GetUpperBound(0) AndAlso t(x + 1).Trim = "S" AndAlso tump.Article.Articulo_TyC Then
                    If d Then
                        EventLogger.WriteRapportLine(String.Format(Traduc(15473), x + 1, t(x)))
                    End If
                    Continue For
                End If

                ' Loads the warehouse's existing opening-stock document, or starts a new one if
                ' none can be read.
                If Not tac.Leer(almacen) Then
                    tac.Nuevo(almacen)
                End If

                idrow = Nothing

                ' Only the first line found for the article is used; each article appears once per
                ' warehouse document.
                For Each dr As DataRow In tac.Lin(1).Select("Cod_Articulo='" & codart & "'")
                    idrow = dr
                    Exit For
                Next

                ' A new line gets the next line number after the current maximum. Its units and
                ' price start at zero so the addition below works.
                If idrow Is Nothing Then
                    idrow = tac.Lin(1).NewRow

                    idrow.Almacen = almacen
                    idrow.Linea = tac.Lineas_MaximoValorEntero(1, "") + 1
                    idrow.Cod_Articulo = codart
                    idrow.Uds = 0
                    idrow.Precio_Unitario = 0

                    tac.Lin(1).Rows.Add(idrow)
                End If

                ' Units add up across C groups for the same article and warehouse, while the price
                ' is overwritten by the latest one. Example: C lines with 5 and then 3 units give
                ' Uds 8.
                idrow.Uds += cant
                idrow.Precio_Unitario = prci

                articuloLinea = idrow.Linea
                elal = True
            End If
            ' L layout: v(1) to v(3) dimension descriptions, v(4) units, v(5) lot. At least six
            ' fields are required.
            If v(0) = "L" Then
                If elal Then

                    If v.GetUpperBound(0) < 5 Then
                        If d Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(14776), x + 1, t(x)))
                        End If
                        Continue For
                    End If
                    tyc1 = 0D
                    tyc2 = 0D
                    tyc3 = 0D

                    ' For each active level, a non-empty description of at most 10 characters must
                    ' match a Descripcion in the article's definitions and yields its IdLinea. An
                    ' empty description is accepted only when a lot is given in v(5).
                    If activoTyc >= 1 AndAlso v(1) <> "" Then
                        If v(1).Length > 10 Then
                            If d Then
                                EventLogger.WriteRapportLine(String.Format(Traduc(14787), x + 1, t(x)))
                            End If
                            Continue For
                        End If

                        ittRow = Nothing
                        ' Single quotes are doubled so the description can sit inside the
                        ' DataTable.Select filter literal.
                        For Each odnr As DataRow In tump.Lin(7).Select("Descripcion='" & v(1).Replace("'", "''") & "'")
                            ittRow = odnr
                            Exit For
                        Next
                        If ittRow Is Nothing Then
                            If d Then
                                EventLogger.WriteRapportLine(String.Format(Traduc(14788), x + 1, t(x), v(1)))
                            End If
                            Continue For
                        End If
                        tyc1 = ittRow.IdLinea
                    ElseIf activoTyc >= 1 AndAlso v(5) = "" Then
                        If d Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(14789), x + 1, t(x)))
                        End If
                        Continue For
                    End If

                    ' Level 2 follows the same rules; the Select filter matches on description
                    ' alone, so the first definition row with that text is taken.
                    If activoTyc >= 2 AndAlso v(2) <> "" Then
                        If v(2).Length > 10 Then
                            If d Then
                                EventLogger.WriteRapportLine(String.Format(Traduc(14790), x + 1, t(x)))
                            End If
                            Continue For
                        End If

                        ittRow = Nothing
                        For Each odnr As DataRow In tump.Lin(7).Select("Descripcion='" & v(2).Replace("'", "''") & "'")
                            ittRow = odnr
                            Exit For
                        Next

                        If ittRow Is Nothing Then
                            If d Then
                                EventLogger.WriteRapportLine(String.Format(Traduc(14791), x + 1, t(x), v(2)))
                            End If
                            Continue For
                        End If
                        tyc2 = ittRow.IdLinea
                    ElseIf activoTyc >= 2 AndAlso v(5) = "" Then
                        If d Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(14792), x + 1, t(x)))
                        End If
                        Continue For
                    End If

                    ' Level 3 is checked only when activoTyc is exactly 3.
                    If activoTyc = 3 AndAlso v(3) <> "" Then
                        If v(3).Length > 10 Then
                            If d Then
                                EventLogger.WriteRapportLine(String.Format(Traduc(14793), x + 1, t(x)))
                            End If
                            Continue For
                        End If

                        ittRow = Nothing
                        For Each odnr As DataRow In tump.Lin(7).Select("Descripcion='" & v(3).Replace("'", "''") & "'")
                            ittRow = odnr
                            Exit For
                        Next

                        If ittRow Is Nothing Then
                            If d Then
                                EventLogger.WriteRapportLine(String.Format(Traduc(14794), x + 1, t(x), v(3)))
                            End If
                            Continue For
                        End If
                        tyc3 = ittRow.IdLinea
                    ElseIf activoTyc = 3 AndAlso v(5) = "" Then
                        If d Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(14795), x + 1, t(x)))
                        End If
                        Continue For
                    End If

                    ' A lot may be at most 30 characters.
                    If v(5) <> "" AndAlso v(5).Length > 30 Then
                        If d Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(14796), x + 1, t(x)))
                        End If
                        Continue For
                    End If

                    ' Dimension descriptions and a lot exclude each other on one L line.
                    If ((v(1) <> "" Or v(2) <> "" Or v(3) <> "") And v(5) <> "") Then
                        If d Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(14797), x + 1, t(x)))
                        End If
                        Continue For
                    End If

                    Dim cantidad2 As Decimal
                    If Not zDecimales.TryParseRenverel(v(4), cantidad2) Then
                        If d Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(14785), x + 1, t(x)))
                        End If
                        Continue For
                    End If

                    ' Each L line's units are normalized the same way as the C line's units and
                    ' added to solect for the check at S.
                    Dim cant2 As Decimal = CDec(zDecimales.bDec(cantidad2, 0))
                    solect += cant2

                    'Lote
                    If v(1) = "" And v(2) = "" And v(3) = "" And v(5) <> "" Then
                        ' Reached only for a lot-only line. When the lookup returns an article id
                        ' above zero, it must equal the group's article, and the lot's D1 to D3
                        ' values become the subline key. Otherwise the dimensions stay 0.
                        Dim idL As Decimal = StockSummaryBuilder.FindArticleByLot(v(5), importeLotes, indicadorLote, loteD1, loteD2, loteD3, 0D)
                        If idL > 0 Then
                            If idL <> codart Then
                                If d Then
                                    EventLogger.WriteRapportLine(String.Format(Traduc(14798), x + 1, t(x)))
                                End If
                                Continue For
                            End If
                            tyc1 = loteD1
                            tyc2 = loteD2
                            tyc3 = loteD3
                        End If
                    End If

                    ' Subline key: article plus the three dimension ids. L lines with the same
                    ' combination add into one subline.
                    ctmp = "Cod_Articulo='" & codart & "' AND D1='" & tyc1 & "' AND D2='" & tyc2 & "' AND D3='" & tyc3 & "'"

                    odn = Nothing
                    For Each odnr As DataRow In tac.Lin(3).Select(ctmp)
                        odn = odnr
                        Exit For
                    Next
                    ' A new subline is tied to its parent through articuloLinea, the line number
                    ' from the C line.
                    If odn Is Nothing Then
                        odn = tac.Lin(3).NewRow

                        odn.Almacen = almacen
                        odn.Linea = articuloLinea
                        odn.Cod_Articulo = codart
                        odn.D1 = tyc1
                        odn.D2 = tyc2
                        odn.D3 = tyc3
                        odn.Uds = 0

                        tac.Lin(3).Rows.Add(odn)
                    End If
                    odn.Uds += cant2

                End If

            End If
            ' S closes the group and saves the current warehouse document.
            If v(0) = "S" Then
                If elal Then
                    ' When the L total differs from the C units and the last L line had a non-zero
                    ' dimension, the parent's Uds is replaced by the L total and a message is
                    ' logged. Example: C 10, then L 4 and L 5 gives Uds 9.
                    If solect <> cant AndAlso (tyc1 <> 0 Or tyc2 <> 0 Or tyc3 <> 0) Then
                        idrow = Nothing
                        For Each dr As DataRow In tac.Lin(1).Select("Cod_Articulo='" & codart & "'")
                            idrow = dr
                            Exit For
                        Next

                        If idrow IsNot Nothing Then
                            idrow.Uds = solect
                        End If

                        If d Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(14799), x + 1, t(x)))
                        End If
                    End If

                    ' A failed save is logged with the validation error list, and processing
                    ' continues with the next line.
                    If Not tac.Grabar(False, True, True, True) Then
                        If d Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(14800), x + 1, codart, t(x), tac.ListaErroresValidacion()))
                        End If
                    End If
                End If
            End If

        Next x

    End Sub

    ''' <summary>
    ''' Record layout: v(0) article code, v(1) warehouse code, v(3) minimum, v(4) maximum; v(2) is
    ''' not read. The flag i decides whether existing stock rows may be overwritten.
    ''' </summary>
    Public Shared Sub ImportMinMaxStock(ByVal a As CapaDatos.DsImportaciones.DTImportRow, ByVal c As Boolean)
        Dim d As Boolean = a.Rapport
        Dim e As String = a.FicheroRapport
        Dim i As Boolean = a.CrearMinMax
        Dim k As String = a.FicheroMinMax
        Dim l As String = ResolveSeparator(a.Separador)

        ' As in the opening-stock import, a missing file returns before the log is opened.
        If Not (My.Computer.FileSystem.FileExists(k)) Then Exit Sub

        If d Then
            EventLogger.WriteLog(e, c)
        End If

        Dim p As String

        Dim s As String

        Dim v() As String

        Dim id As New CapaDatos.DsArticulos.Articulos_StockDataTable

        Dim mUltimaLinea As New CapaDatos.DsArticulos.Articulos_StockDataTable

        Dim ta As New CapaUtil.zTableAdapter

        Dim campos As String = "*"
        Dim tabla As String = "Almacenes"
        Dim where As String = ""
        Dim order As String = "Codigo"
        Dim it As New CapaDatos_Stocks.DsAlmacenes.AlmacenesDataTable

        ' Warehouses are loaded with all columns. Articles need only the code, the two cost fields
        ' copied into new rows, and the inventory flag.
        ta.Fill(it, campos, tabla, where, order, False, True, "")

        campos = "Codigo,PMC,UPC,Es_Inventariable"
        tabla = "Articulos"
        where = ""
        order = "Codigo"
        Dim ar As New CapaDatos.DsArticulos.ArticulosDataTable
        ta.Fill(ar, campos, tabla, where, order, True, True, "")

        Dim cod As Decimal
        Dim cod_almacen As Decimal
        Dim def_min As Decimal
        Dim def_max As Decimal
        Dim linea_max As Decimal = 0

        Dim PMC As Decimal = 0D
        Dim UPC As Decimal = 0D

        Try
            ' Unlike the opening-stock import, this read uses the default encoding, and trailing
            ' line breaks are not trimmed; blank lines are skipped in the loop.
            p = My.Computer.FileSystem.ReadAllText(k)
        Catch ex As Exception
            If d Then
                EventLogger.WriteRapportLine(String.Format(Traduc(20247), k))
            End If
            Exit Sub
        End Try

        Dim t() As String = Split(p, vbCrLf)

        Dim x As Integer

        For x = 0 To t.GetUpperBound(0)

            Application.DoEvents()

            s = t(x).Trim

            If s = "" Then Continue For
            v = Split(s, l)

            If v.GetUpperBound(0) < 4 Then
                If d Then
                    EventLogger.WriteRapportLine(String.Format(Traduc(20248), x + 1, t(x)))
                End If
                Continue For
            End If

            If Not zDecimales.TryParseRenverel(v(0), cod) Then
                If d Then
                    EventLogger.WriteRapportLine(String.Format(Traduc(20249), x + 1, t(x)))
                End If
                Continue For
            End If

            ' The article code must be a whole number; for example, 12.5 is rejected here before
            ' the range check.
            If cod <> Int(cod) Then
                If d Then
                    EventLogger.WriteRapportLine(String.Format(Traduc(20250), x + 1, t(x)))
                End If
                Continue For
            End If

            ' The article code range is 1 to 9999999999999, which is thirteen digits.
            If cod < 1 Or cod > 9999999999999D Then
                If d Then
                    EventLogger.WriteRapportLine(String.Format(Traduc(20251), x + 1, t(x)))
                End If
                Continue For
            End If

            If Not zDecimales.TryParseRenverel(v(1), cod_almacen) Then
                If d Then
                    EventLogger.WriteRapportLine(String.Format(Traduc(20252), x + 1, t(x)))
                End If
                Continue For
            End If

            If cod_almacen <> Int(cod_almacen) Then
                If d Then
                    EventLogger.WriteRapportLine(String.Format(Traduc(20253), x + 1, t(x)))
                End If
                Continue For
            End If

            ' The warehouse code must be between 1 and 999999, which is six digits.
            If cod_almacen < 1 Or cod_almacen > 999999 Then
                If d Then
                    EventLogger.WriteRapportLine(String.Format(Traduc(20254), x + 1, t(x)))
                End If
                Continue For
            End If

            If Not zDecimales.TryParseRenverel(v(3), def_min) Then
                If d Then
                    EventLogger.WriteRapportLine(String.Format(Traduc(20255), x + 1, t(x)))
                End If
                Continue For
            End If

            If def_min < 0 Then
                If d Then
                    EventLogger.WriteRapportLine(String.Format(Traduc(20256), x + 1, t(x)))
                End If
                Continue For
            End If

            ' The minimum is normalized by FUdsAlmacen only after it passes the non-negative
            ' check; the maximum is handled the same way.
            def_min = zDecimales.FUdsAlmacen(def_min)


            If Not zDecimales.TryParseRenverel(v(4), def_max) Then
                If d Then
                    EventLogger.WriteRapportLine(String.Format(Traduc(20257), x + 1, t(x)))
                End If
                Continue For
            End If

            If def_max < 0 Then
                If d Then
                    EventLogger.WriteRapportLine(String.Format(Traduc(20258), x + 1, t(x)))
                End If
                Continue For
            End If

            def_max = zDecimales.FUdsAlmacen(def_max)

            Dim almacenRow As CapaDatos_Stocks.DsAlmacenes.AlmacenesRow
            ' The warehouse must already exist; this import never creates one.
            almacenRow = it.FindByCodigo(cod_almacen)
            If almacenRow Is Nothing Then
                If d Then
                    EventLogger.WriteRapportLine(String.Format(Traduc(20259), x + 1, cod_almacen, t(x)))
                End If
                Continue For
            End If

            Dim articuloRow As CapaDatos.DsArticulos.ArticulosRow
            articuloRow = ar.FindByCodigo(cod)
            If articuloRow Is Nothing Then
                If d Then
                    EventLogger.WriteRapportLine(String.Format(Traduc(20260), x + 1, cod, t(x)))
                End If
                Continue For
            End If

            ' Articles not marked as inventory items cannot have stock limits.
            If articuloRow.Es_Inventariable = False Then
                If d Then
                    EventLogger.WriteRapportLine(String.Format(Traduc(20261), x + 1, cod, t(x)))
                End If
                Continue For
            End If

            PMC = articuloRow.PMC
            UPC = articuloRow.UPC

            campos = "TOP (1) *"
            tabla = "Articulos_Stock"
            where = "Codigo = " & cod & " AND Codigo_Almacen = " & cod_almacen
            order = "Codigo,Codigo_Almacen,Linea"

            ' Fetches the article's first stock row for this warehouse, in Linea order.
            ta.Fill(id, campos, tabla, where, order, False, True, "")

            If id.Rows.Count > 0 Then

                ' Existing rows are updated only when i is set; ta.Update below writes the change.
                If i Then
                    Dim dr As CapaDatos.DsArticulos.Articulos_StockRow = CType(id.Rows(0), CapaDatos.DsArticulos.Articulos_StockRow)
                    dr.Stock_Minimo = def_min
                    dr.Stock_Maximo = def_max
                Else
                    If d Then
                        EventLogger.WriteRapportLine(String.Format(Traduc(20443), x + 1, cod, cod_almacen, t(x)))
                        Continue For
                    End If
                End If

            Else

                ' A new row takes the article's highest Linea across all warehouses plus one, or 1
                ' if there is none. Example: highest 7 gives 8.
                campos = "*"
                tabla = "Articulos_Stock"
                where = "Codigo = " & cod
                order = "Linea DESC"

                ta.Fill(mUltimaLinea, campos, tabla, where, order, False, True, "")

                If mUltimaLinea.Rows.Count > 0 Then
                    linea_max = CType(mUltimaLinea.Rows(0), CapaDatos.DsArticulos.Articulos_StockRow).Linea + 1
                Else
                    linea_max = 1
                End If

                ' Line numbers above 99999 are refused.
                If linea_max > 99999 Then
                    If d Then
                        EventLogger.WriteRapportLine(String.Format(Traduc(20262), x + 1, cod, cod_almacen, t(x)))
                    End If
                    Continue For
                End If

                Dim ArtStockRow As CapaDatos.DsArticulos.Articulos_StockRow
                ArtStockRow = id.NewArticulos_StockRow
                With ArtStockRow
                    .Codigo = cod
                    .Linea = linea_max
                    .Codigo_Almacen = cod_almacen
                    .Stock_Minimo = def_min
                    .Stock_Maximo = def_max
                    .Uds_Iniciales = 0.000D
                    .Uds_Compras = 0.000D
                    .Uds_Ventas = 0.000D
                    .Uds_Regularizacion_In = 0.000D
                    .Uds_Regularizacion_Out = 0.000D
                    .Uds_Traspaso_In = 0.000D
                    .Uds_Traspaso_Out = 0.000D
                    .Uds_Fabricacion_In = 0.000D
                    .Uds_Fabricacion_Out = 0.000D
                    .Stock_Actual = 0.000D
                    .Importe_Inicial = 0.000D
                    .Importe_Compras = 0.000D
                    .PMC = PMC
                    .UPC = UPC
                    .UltimaFechaUPC = DateTime.Now
                    .UDto = 0.00D
                    .Importe_Traspasos = 0.000D
                End With


                ' ControlaNulosFila fills the remaining nulls before the row is added.
                zDatos.ControlaNulosFila(ArtStockRow)
                id.Rows.Add(ArtStockRow)
            End If

            ' Saving after each record means the queries for the next line see rows created by
            ' earlier lines.
            ta.Update(id)

        Next x

    End Sub

#End Region


End Class
