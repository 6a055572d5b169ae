Imports CapaUtil.zRutinas
Imports CapaUtil.zDecimales
Imports Traducs.Traducs
Imports CapaDatos.DsArticulos
Imports CapaDatos
Imports CapaUtil

Partial Public Class ArticleImporter2

    ''' <summary>
    ''' Field separator of an import file as configured: "TAB" (any case) or "\t" stand for the tab
    ''' character, any other text is used as it is.
    ''' </summary>
    Public Shared Function ResolveSeparator(ByVal pSeparador As String) As String
        ' A missing setting gives an empty separator, which ValidateLineFormat reports before
        ' looking at any line.
        If pSeparador Is Nothing Then Return ""
        ' The word TAB is compared after trimming and upper-casing, so " tab " works, while "\t"
        ' must be exactly backslash and t with no spaces. Any other text is returned untouched,
        ' spaces included, so " ; " stays a three-character separator.
        If pSeparador.Trim().ToUpperInvariant() = "TAB" OrElse pSeparador = "\t" Then Return vbTab
        Return pSeparador
    End Function

    ''' <summary>
    ''' True for a date written as eight digits year, month, day (yyyyMMdd), e.g. "20240131".
    ''' </summary>
    Public Shared Function EsFechaValida(ByVal pTexto As String) As Boolean
        Dim fFecha As Date
        ' TryParseExact with the invariant culture needs exactly eight digits that form a real
        ' date. "20240229" passes, while "20230229" and the seven-character "2024131" fail.
        ' Surrounding spaces are trimmed first, and Nothing gives False instead of throwing.
        Return pTexto IsNot Nothing AndAlso Date.TryParseExact(pTexto.Trim(), "yyyyMMdd", Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, fFecha)
    End Function

    ''' <summary>
    ''' The date of an eight-digit yyyyMMdd text that EsFechaValida accepts.
    ''' </summary>
    Public Shared Function ConvertirFecha(ByVal pTexto As String) As Date
        ' This throws where EsFechaValida returns False: Trim fails on Nothing, and ParseExact
        ' raises FormatException on text that is not a real yyyyMMdd date. Callers check with
        ' EsFechaValida first.
        Return Date.ParseExact(pTexto.Trim(), "yyyyMMdd", Globalization.CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' The short description an import gives an article built from its description: its first 10
    ''' characters (the width of Descripcion_Abreviada).
    ''' </summary>
    Public Shared Sub CrearDescripcionAbreviada(ByVal pDescripcion As String, ByRef pAbreviada As String)
        ' Nothing counts as empty, the text is trimmed before the cut, and Left returns shorter
        ' texts whole. "  CAFE CON LECHE" gives "CAFE CON L", "TE" gives "TE", and Nothing gives
        ' "".
        pAbreviada = Left(If(pDescripcion, "").Trim(), 10)
    End Sub

    ''' <summary>
    ''' The three lines an article's key shows (Descripcion_Graf_Lin_1 to 3, 7 characters each)
    ''' built from its description: whole words fill a line while they fit, a longer word is cut,
    ''' and what does not fit in three lines is left out. "PATATAS FRITAS" gives "PATATAS",
    ''' "FRITAS" and "".
    ''' </summary>
    Public Shared Sub CrearDescripcionesGraficas(ByVal pDescripcion As String, ByRef pLinea1 As String, ByRef pLinea2 As String, ByRef pLinea3 As String)
        ' Width of each graphic line, and also the length a single overlong word is cut to.
        Const fAncho As Integer = 7
        ' The lines start empty, so any line left unused comes back as "" rather than Nothing.
        Dim fLineas() As String = {"", "", ""}
        Dim fLinea As Integer = 0
        ' Only spaces split words, and runs of spaces produce no empty words. A tab inside the
        ' description stays part of a word.
        For Each fPalabra As String In If(pDescripcion, "").Split({" "c}, StringSplitOptions.RemoveEmptyEntries)
            ' A word longer than the width keeps its first 7 characters, so "HAMBURGUESA" becomes
            ' "HAMBURG" and fills a line on its own.
            If fPalabra.Length > fAncho Then fPalabra = fPalabra.Substring(0, fAncho)
            If fLineas(fLinea) <> "" AndAlso fLineas(fLinea).Length + 1 + fPalabra.Length > fAncho Then fLinea += 1
            ' When a word would need a fourth line, the loop stops, and that word and every later
            ' one are dropped. "PATATAS FRITAS CON SAL Y PIMIENTA" gives "PATATAS", "FRITAS" and
            ' "CON SAL", and "Y PIMIENTA" is lost.
            If fLinea > 2 Then Exit For
            ' The first word on a line goes in without a leading space, and each later word is
            ' joined with one space.
            fLineas(fLinea) = If(fLineas(fLinea) = "", fPalabra, fLineas(fLinea) & " " & fPalabra)
        Next
        ' All three outputs are assigned after the loop, empty lines included, so values from an
        ' earlier call are always replaced.
        pLinea1 = fLineas(0) : pLinea2 = fLineas(1) : pLinea3 = fLineas(2)
    End Sub

    ''' <summary>
    ''' True when a list of values written with pSeparador between them (a dimension's sizes or
    ''' colours, as S\M\L) has an empty value or the same value twice.
    ''' </summary>
    Public Shared Function HayValoresRepetidos(ByVal pValores As String, ByVal pSeparador As String) As Boolean
        ' The set uses the default case-sensitive comparison, so "s" and "S" count as different
        ' values.
        Dim fVistos As New HashSet(Of String)
        ' Nothing is treated as empty, and Split then returns one empty value. An empty list
        ' therefore counts as having an empty value and gives True.
        For Each fValor As String In Split(If(pValores, ""), pSeparador)
            ' Values are compared after trimming, so "S\ S" is a repeat and "S\\M" fails on its
            ' empty middle value. The first offending value ends the scan.
            If fValor.Trim() = "" OrElse Not fVistos.Add(fValor.Trim()) Then Return True
        Next
        Return False
    End Function

    ''' <summary>
    ''' The first check of a C/L/S import file (a C header line, the L lines that hang from it and
    ''' the S line that saves it): "" when it holds lines and starts with a C header, else the
    ''' report text.
    ''' </summary>
    Public Shared Function ValidateHeader(ByVal pTexto As String) As String
        ' Nothing, empty and whitespace-only texts all give the empty-file report.
        If If(pTexto, "").Trim() = "" Then Return "EL ARCHIVO ESTÁ VACÍO"
        ' Only the text before the first CR LF is checked. A leading blank line makes it empty,
        ' and the test below then reports it.
        Dim fPrimera As String = Split(pTexto, vbCrLf)(0).Trim()
        ' Only the first character is tested, and case matters: a line starting with lowercase "c"
        ' is refused, while any line starting with uppercase C passes. The separator and the rest
        ' of the file are not looked at here.
        If Not fPrimera.StartsWith("C") Then Return String.Format("LA PRIMERA FILA DEL ARCHIVO DEBE SER UNA CABECERA (C) >>> {0}", fPrimera)
        Return ""
    End Function

    ''' <summary>
    ''' The format check of every line of a C/L/S import file: each non-blank line is split by
    ''' pSeparador into more than one field and its first field is C, L or S. "" when all are, else
    ''' the report text of the first that is not.
    ''' </summary>
    Public Shared Function ValidateLineFormat(ByVal pTexto As String, ByVal pSeparador As String) As String
        ' The separator is checked before any line, so a missing one is reported as such instead
        ' of failing every line.
        If If(pSeparador, "") = "" Then Return "NO SE HA INDICADO EL SEPARADOR DE CAMPOS DEL ARCHIVO"
        ' Lines are split on CR LF only, the same rule ImportArticles uses.
        Dim fLineas() As String = Split(pTexto, vbCrLf)
        For fFila As Integer = 0 To fLineas.GetUpperBound(0)
            Dim fLinea As String = fLineas(fFila).Trim()
            ' Blank lines are allowed anywhere, and they still count in the row numbers the report
            ' gives.
            If fLinea = "" Then Continue For
            ' The first field must be exactly C, L or S after the line is trimmed. A line with no
            ' separator at all has one field and fails.
            Dim fCampos() As String = Split(fLinea, pSeparador)
            If fCampos.Length < 2 OrElse (fCampos(0) <> "C" AndAlso fCampos(0) <> "L" AndAlso fCampos(0) <> "S") Then
                ' The row number is 1-based and counts blank lines, and the report quotes the
                ' trimmed line.
                Return String.Format("LA FILA {0} DEL ARCHIVO NO TIENE EL FORMATO ESPERADO (C, L O S Y CAMPOS SEPARADOS POR '{1}') >>> {2}", fFila + 1, pSeparador, fLinea)
            End If
        Next
        ' An all-blank text also returns "" here; ValidateHeader is the check that reports such a
        ' file as empty.
        Return ""
    End Function

    ''' <summary>
    ''' Imports every line of the articles file named in importRow. TipoArticulos = 1 selects the
    ''' short layout of at least 7 fields; any other value selects the full layout of at least 37
    ''' fields. On each line all field checks run before anything is created, so a malformed line
    ''' writes nothing. A line that passes them may still create VAT rates, departments, families,
    ''' subfamilies or suppliers and then fail on the article itself, and the records it created
    ''' stay. A rejected line never stops the run; only a missing or unreadable file does.
    ''' </summary>
    Public Shared Sub ImportArticles(importRow As DsImportaciones.DTImportRow, appendLog As Boolean)
        ' Name of the report file, used only while Rapport is on.
        Dim ficheroRapport As String

        ' The six creation options decide what happens when a line names a VAT rate, supplier,
        ' family, subfamily or department that the lookup tables lack: with the option on, the
        ' record is created; with it off, the line is rejected.
        Dim crearIvaCompra As Boolean
        Dim crearIvaVenta As Boolean
        Dim crearProveedor As Boolean  'proveedor
        Dim crearFamilia As Boolean 'familia
        Dim crearSubfamilia As Boolean 'subfamilia
        Dim crearDepartamento As Boolean 'departamento

        ' Read once, so every line of a run is parsed with the same layout.
        Dim tipoArticulos As Integer

        Dim separador As String
        ' When set, the short description of every imported article is rebuilt from its main
        ' description. In the full layout this replaces the value from field 18.
        Dim crearDescrAbrev As Boolean
        ' When set, the three graphic lines are rebuilt from the main description. In the full
        ' layout this replaces fields 21 to 23.
        Dim crearDescrGraf As Boolean
        ' Used only by the short layout; the full layout takes the inventory flag from field 6.
        Dim inventariable As Boolean
        ' Applied to every article created or updated, in both layouts.
        Dim articuloTpv As Boolean
        Dim precioModificable As Boolean
        ' The short layout writes this value as it is; the full layout uses it only to force
        ' selling on.
        Dim vendible As Boolean
        ' When Rapport is off, every rejection, truncation and save failure is silent.
        Dim rapport As Boolean = importRow.Rapport
        Dim ficheroArticulos As String = importRow.FicheroArticulos
        ficheroRapport = importRow.FicheroRapport

        crearIvaCompra = importRow.ArtCrearIVAC
        crearIvaVenta = importRow.ArtCrearIVAV
        crearProveedor = importRow.ArtCrearProveedor
        crearFamilia = importRow.ArtCrearFamilia
        crearSubfamilia = importRow.ArtCrearSubfamilia
        crearDepartamento = importRow.ArtCrearDepartamento

        tipoArticulos = importRow.TipoArticulos
        ' When the setting is missing, ResolveSeparator gives an empty separator. VB's Split then
        ' returns the whole line as one field, so every line fails the field-count check.
        separador = ResolveSeparator(importRow.Separador)

        crearDescrAbrev = importRow.ArtCrearDescrAbrev
        crearDescrGraf = importRow.ArtCrearDescrGraf
        inventariable = importRow.ArtInventariable
        articuloTpv = importRow.ArtArticuloTPV
        precioModificable = importRow.ArtPrecioModif
        vendible = importRow.ArtVendible

        ' If the file does not exist, nothing happens, not even a report entry.
        If (My.Computer.FileSystem.FileExists(ficheroArticulos)) Then
            If rapport Then
                ' Called only when the articles file exists and Rapport is on, before any line is
                ' read. appendLog is used nowhere else in this method.
                EventLogger.WriteLog(ficheroRapport, appendLog)
            End If

            Dim texto As String
            Dim lineas() As String
            Dim numLinea As Integer
            Dim linea As String
            Dim encontrado As Boolean
            Dim descrAbrev As String = ""
            Dim descrGraf1 As String = ""
            Dim descrGraf2 As String = ""
            Dim descrGraf3 As String = ""
            ' In-memory list of existing article codes; it decides between the create path and the
            ' update path.
            Dim articulos As New ArticulosDataTable
            ' Each table has its own adapter, and each adapter is used for one Fill only.
            Dim taArticulos As New CapaUtil.zTableAdapter
            Dim articuloRow As ArticulosRow
            Dim codArticulo As Decimal
            ' One instance serves every line, and each article starts with Nuevo or Leer before
            ' its fields are set.
            Dim articulo As New ArticuloMantenimiento(False, False, True, False, False, False, False, False, False, False, False)
            ' Holds the validation text of the current article. An empty value is the only thing
            ' that lets the save further down run.
            Dim errores As String
            Dim taIva As New CapaUtil.zTableAdapter
            Dim taFamilias As New CapaUtil.zTableAdapter
            Dim taSubFamilias As New CapaUtil.zTableAdapter
            Dim taProveedores As New CapaUtil.zTableAdapter
            Dim taDepartamentos As New CapaUtil.zTableAdapter
            Dim tablaIva As New DsIva.IvaDataTable
            Dim tablaFamilias As New CapaDatos_Stocks.DsFamilias.FamiliasDataTable
            Dim tablaSubFamilias As New CapaDatos_Stocks.DsSubFamilias.SubFamiliasDataTable
            Dim tablaProveedores As New CapaDatos_Stocks.DsProveedores.ProveedoresDataTable
            Dim tablaDepartamentos As New CapaDatos.DsDepartamentos.DepartamentosDataTable
            Dim ivaRow As DsIva.IvaRow
            Dim departamentoRow As CapaDatos.DsDepartamentos.DepartamentosRow
            Dim familiaRow As CapaDatos_Stocks.DsFamilias.FamiliasRow
            Dim subfamiliaRow As CapaDatos_Stocks.DsSubFamilias.SubFamiliasRow
            Dim proveedorRow As CapaDatos_Stocks.DsProveedores.ProveedoresRow
            ' Helpers for creating VAT rates, families, subfamilies, suppliers and departments.
            ' Like articulo, each is reused for the whole run and starts every record with Nuevo.
            Dim impuesto As New TaxCalculator
            Dim familia As New FamilyLookup
            Dim subfamilia As New SubfamilyLookup
            Dim proveedor As New SupplierReader
            Dim departamento As New DepartmentLookup(False, False)
            ' Code counters for new VAT rates, all three starting from the highest existing code.
            ' Because the layout is fixed for the run, the short layout only ever uses ultimoIva,
            ' and the full layout only the purchase and sales pair.
            Dim ultimoIva As Decimal
            Dim ultimoIvaCompra As Decimal
            Dim ultimoIvaVenta As Decimal
            Dim existe As Boolean
            Dim upc As Decimal
            Dim codDepartamento As Decimal
            Dim codIvaCompra As Decimal
            Dim codIvaVenta As Decimal

            ' Each lookup table is read once before the loop. Records created during the run are
            ' added to these tables by hand, so later lines find them without rereading the
            ' database.
            taArticulos.Fill(articulos, "Codigo", "Articulos", "", "Codigo", True, True, "")
            ' Only Codigo and Iva are loaded, which is all the rate matching below reads.
            taIva.Fill(tablaIva, "Codigo,Iva", "Iva", "", "Codigo", True, True, "")
            If tablaIva.Rows.Count > 0 Then
                ' The last row is taken as the highest existing VAT code, which holds only while
                ' the fill returns rows in ascending Codigo order. With an empty table, new codes
                ' start at 1.
                ultimoIva = CDec(tablaIva.Rows(tablaIva.Count - 1).Item("Codigo"))
                ultimoIvaCompra = ultimoIva
                ultimoIvaVenta = ultimoIva
            Else
                ultimoIva = 0
                ultimoIvaCompra = 0
                ultimoIvaVenta = 0
            End If
            ' Families, subfamilies, suppliers and departments load only Codigo, because each line
            ' only needs to know whether a code exists.
            taFamilias.Fill(tablaFamilias, "Codigo", "Familias", "", "Codigo", True, True, "")
            taSubFamilias.Fill(tablaSubFamilias, "Codigo", "SubFamilias", "", "Codigo", True, True, "")
            taProveedores.Fill(tablaProveedores, "Codigo", "Proveedores", "", "Codigo", True, True, "")
            taDepartamentos.Fill(tablaDepartamentos, "Codigo", "Departamentos", "", "Codigo", True, True, "")

            Try
                ' The file is read with code page 1252. A read failure is reported when the report
                ' is enabled and ends the whole import.
                texto = zClsAplicacion.FileSystemVB6.ReadAllTextVB6(ficheroArticulos, 1252)
            Catch ex As Exception
                If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7557), ficheroArticulos))
                ' Leaving here skips every line; the lookup tables filled above are simply
                ' discarded.
                Exit Sub
            End Try

            ' Lines must be separated by CR LF. A file with bare LF endings arrives as a single
            ' line and is checked as one.
            lineas = Split(texto, vbCrLf)
            ' numLinea is 0-based, and every line report adds 1 to it.
            For numLinea = 0 To lineas.GetUpperBound(0)
                ' Lets the form repaint and handle input between lines during long imports.
                System.Windows.Forms.Application.DoEvents()
                ' Trim also removes tabs. With the tab separator, an empty first or last field is
                ' therefore stripped before the split, which lowers the field count or shifts
                ' field positions. The untrimmed text stays in lineas for the report.
                linea = lineas(numLinea).Trim

                ' Blank and whitespace-only lines are skipped without a report entry.
                If linea <> "" Then
                    Dim campos() As String
                    ' Field positions are fixed by layout. In both layouts, field 0 is the article
                    ' code and field 1 the description.
                    campos = Split(linea, separador)

                    ' Short layout: code, description, units, department, price, sales VAT rate
                    ' and overwrite flag, in fields 0 to 6.
                    If tipoArticulos = 1 Then
                        ' An upper bound below 6 means fewer than 7 fields. Fields beyond the
                        ' seventh are ignored.
                        If campos.GetUpperBound(0) < 6 Then
                            ' Report entries give a 1-based line number and the original,
                            ' untrimmed line text.
                            If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7560), numLinea + 1, lineas(numLinea)))
                            Continue For
                        End If

                        ' Both layouts allow 1 to 13 characters for the code, so an empty code
                        ' fails here, before the numeric checks.
                        If campos(0).Length < 1 OrElse campos(0).Length > 13 Then
                            If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7562), numLinea + 1, lineas(numLinea)))
                            Continue For
                        End If

                        ' IsNumericoPuro makes this decision. The parse below is a second gate
                        ' with its own report.
                        If Not IsNumericoPuro(campos(0)) Then
                            If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7565), numLinea + 1, lineas(numLinea)))
                            Continue For
                        End If

                        Dim codigoNum As Decimal
                        ' codigoNum is used only for the range check; the code that is stored is
                        ' taken from the text later on.
                        If Not zDecimales.TryParseRenverel(campos(0), codigoNum) Then
                            If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(20086), numLinea + 1, lineas(numLinea)))
                            Continue For
                        End If

                        ' The length and digit checks alone let "0000000000000" through. This
                        ' check rejects 0 and keeps codes within 13 digits, from 1 to
                        ' 9999999999999.
                        If codigoNum < 1 Or codigoNum > 9999999999999D Then
                            If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(20087), numLinea + 1, lineas(numLinea)))
                            Continue For
                        End If

                        ' An overlong description is cut to 40 characters and reported, but the
                        ' line is still imported.
                        If campos(1).Length > 40 Then
                            ' Only the length is checked. An empty description passes these checks
                            ' and reaches the article validation.
                            campos(1) = campos(1).Substring(0, 40)
                            If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7568), numLinea + 1, lineas(numLinea)))
                        End If


                        ' Units come from field 2 and go through zDecimales.FPrecioAlmacen before
                        ' any use. The full layout reads them from field 4 and uses FUdsAlmacen
                        ' instead.
                        If Not zDecimales.TryParseRenverel(campos(2), upc) Then
                            If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7570), numLinea + 1, lineas(numLinea)))
                            Continue For
                        End If
                        upc = zDecimales.FPrecioAlmacen(upc)

                        ' The department is parsed as a decimal first, so the whole-number and
                        ' range checks can report separately.
                        If Not zDecimales.TryParseRenverel(campos(3), codDepartamento) Then
                            If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7572), numLinea + 1, lineas(numLinea)))
                            Continue For
                        End If

                        ' Only whole numbers pass; 3.5 is rejected, while 3.0 passes as 3.
                        If codDepartamento <> Int(codDepartamento) Then
                            If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7575), numLinea + 1, lineas(numLinea)))
                            Continue For
                        End If
                        ' The short layout requires a department from 1 to 999, and a missing one
                        ' is created or rejected. Unlike the full layout, 0 is refused here.
                        If codDepartamento < 1 Or codDepartamento > 999 Then
                            If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7578), numLinea + 1, lineas(numLinea)))
                            Continue For
                        End If
                        Dim pvp1 As Decimal
                        ' Price 1 is the only price in this layout, and it goes through
                        ' zDecimales.FPrecio before use.
                        If Not zDecimales.TryParseRenverel(campos(4), pvp1) Then
                            If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7579), numLinea + 1, lineas(numLinea)))
                            Continue For
                        End If

                        pvp1 = zDecimales.FPrecio(pvp1)

                        Dim porcIvaVenta As Decimal
                        ' Reports about rates also receive the short tax name from the general
                        ' parameters.
                        If Not zDecimales.TryParseRenverel(campos(5), porcIvaVenta) Then
                            If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7581), numLinea + 1, lineas(numLinea), AppState.GeneralParams.Nombre_Impuesto_Corto))
                            Continue For
                        End If

                        ' Both bounds are inclusive: 0 and 100 pass, while -0.01 and 100.01 fail.
                        If porcIvaVenta < 0 Or porcIvaVenta > 100 Then
                            If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7583), numLinea + 1, lineas(numLinea), AppState.GeneralParams.Nombre_Impuesto_Corto))
                            Continue For
                        End If

                        ' The rate is rounded to two decimals before matching, because the lookup
                        ' below compares for exact equality with stored rates. For example, 21.005
                        ' becomes 21.01, and 7.1 matches a stored 7.10.
                        porcIvaVenta = zDecimales.RoundRenverel(porcIvaVenta, 2, MidpointRounding.AwayFromZero)
                        ' In the short layout field 6 is the overwrite flag. The comparison is
                        ' exact and case-sensitive, and fields are not trimmed, so only a bare
                        ' uppercase S or N passes; " S" or "s" is rejected.
                        If campos(6) <> "S" And campos(6) <> "N" Then
                            If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7585), numLinea + 1, lineas(numLinea)))
                            Continue For
                        End If
                        ' Reset before every rate lookup; it records whether the scan found an
                        ' equal stored rate.
                        encontrado = False
                        ' The first row with an equal rate wins. If two codes share a rate, table
                        ' order decides which one is used.
                        For Each ivaRow In tablaIva.Select
                            If ivaRow.Iva = porcIvaVenta Then
                                codIvaVenta = ivaRow.Codigo
                                encontrado = True
                                Exit For
                            End If
                        Next
                        If Not encontrado Then
                            ' With creation off, an unknown rate rejects the line with its own
                            ' report.
                            If crearIvaVenta Then
                                ' The counter advances before the limit check and never goes back
                                ' down. Once it passes 99, every later unknown rate in the file is
                                ' rejected too. A failed save leaves its code unused, and the next
                                ' new rate takes the following one.
                                ultimoIva += 1
                                ' VAT codes are limited to 1 to 99.
                                If ultimoIva > 99 Then
                                    If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7588), numLinea + 1, lineas(numLinea), AppState.GeneralParams.Nombre_Impuesto_Corto))
                                    Continue For
                                End If

                                ' Nuevo starts a fresh record with the new code, then the rate is
                                ' set, then RellenaNulosCabecera runs before Grabar. Every
                                ' creation of a VAT rate, family, subfamily, department or
                                ' supplier below follows this same order.
                                impuesto.Nuevo(ultimoIva)
                                impuesto.Cabecera.Iva = porcIvaVenta
                                impuesto.RellenaNulosCabecera()
                                ' Only a successful save adds the rate to tablaIva; a failed one
                                ' leaves the table unchanged.
                                If impuesto.Grabar(False, True, True, True) Then
                                    ' The in-memory row mirrors the saved record, so later lines
                                    ' match this rate without rereading the database.
                                    ivaRow = tablaIva.NewIvaRow
                                    ivaRow.Codigo = ultimoIva
                                    ivaRow.Iva = porcIvaVenta

                                    tablaIva.AddIvaRow(ivaRow)
                                    codIvaVenta = ultimoIva
                                Else
                                    ' The same report text covers both the code limit and a failed
                                    ' save.
                                    If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7588), numLinea + 1, lineas(numLinea), AppState.GeneralParams.Nombre_Impuesto_Corto))
                                    Continue For
                                End If

                            Else
                                If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7590), numLinea + 1, lineas(numLinea), AppState.GeneralParams.Nombre_Impuesto_Corto))
                                Continue For
                            End If
                        End If

                        ' Runs only after the rate step has succeeded. A VAT rate created for this
                        ' line stays even if the department step rejects it.
                        departamentoRow = tablaDepartamentos.FindByCodigo(codDepartamento)
                        If departamentoRow Is Nothing Then
                            If crearDepartamento Then
                                ' Department codes come straight from the file and are never
                                ' generated, unlike VAT codes.
                                departamento.Nuevo(codDepartamento)
                                ' A created department gets descriptions built from its code,
                                ' print level 1 and grouping type 1.
                                departamento.CurrentRow.Descripcion = String.Format(Traduc(7594), codDepartamento.ToString)
                                departamento.CurrentRow.Descripcion_Abreviada = String.Format(Traduc(7595), codDepartamento.ToString)
                                departamento.CurrentRow.Nivel_Impresion = 1
                                departamento.CurrentRow.Tipo_Agrupacion_General = 1

                                departamento.RellenaNulosCabecera()
                                ' As with rates, only a saved department is added to
                                ' tablaDepartamentos, and the added row carries just the code.
                                If departamento.Grabar(False, True, True, True) Then
                                    departamentoRow = tablaDepartamentos.NewDepartamentosRow
                                    departamentoRow.Codigo = codDepartamento
                                    tablaDepartamentos.AddDepartamentosRow(departamentoRow)
                                Else
                                    If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7596), numLinea + 1, lineas(numLinea)))
                                    Continue For
                                End If

                            Else
                                ' Creation is off and the department is unknown, so the line is
                                ' rejected.
                                If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7597), numLinea + 1, lineas(numLinea)))
                                Continue For
                            End If
                        End If

                        ' Converts the text implicitly. The checks above guarantee it holds only
                        ' digits, 1 to 13 of them.
                        codArticulo = campos(0)

                        ' The lookup covers articles loaded at the start plus those added during
                        ' this run. A code that appears twice in the file therefore counts as
                        ' existing on its second line, and that line only updates it if its
                        ' overwrite flag is S.
                        If articulos.FindByCodigo(codArticulo) IsNot Nothing Then existe = True Else existe = False

                        ' New codes are always created. Existing ones are changed only when the
                        ' overwrite flag is S; otherwise the line is reported and skipped.
                        If Not (existe) Or (existe And campos(6) = "S") Then
                            If Not existe Then
                                ' Nuevo starts the record for a code the lookup does not hold.
                                articulo.Nuevo(codArticulo)

                                articulo.Article.Descripcion = campos(1)
                                articulo.Article.Uds_Escandalladas = 0
                                articulo.Article.UPC = upc

                                articulo.Article.Cod_Depto_Venta = codDepartamento
                                articulo.Article.PVP1 = pvp1
                                articulo.Article.Codigo_IVA_Venta = codIvaVenta
                                ' The short layout carries no purchase rate, so the sales VAT code
                                ' is also used for purchases.
                                articulo.Article.Cod_IVA_Compra = codIvaVenta
                                ' In the short layout, the option from importRow decides inventory
                                ' for every article.
                                articulo.Article.Es_Inventariable = inventariable
                                ' The ticket, display and kitchen descriptions are copies of the
                                ' main description, which is at most 40 characters after the cut
                                ' above.
                                articulo.Article.Descripcion_Ticket = campos(1)
                                articulo.Article.Descripcion_Display = campos(1)
                                articulo.Article.Descripcion_Cocina = campos(1)

                                If crearDescrAbrev Then
                                    ' descrAbrev and the graphic lines are declared outside the
                                    ' loop and keep their values from earlier lines.
                                    CrearDescripcionAbreviada(campos(1), descrAbrev)
                                    articulo.Article.Descripcion_Abreviada = descrAbrev
                                End If
                                If crearDescrGraf Then
                                    CrearDescripcionesGraficas(campos(1), descrGraf1, descrGraf2, descrGraf3)
                                    articulo.Article.Descripcion_Graf_Lin_1 = descrGraf1
                                    articulo.Article.Descripcion_Graf_Lin_2 = descrGraf2
                                    articulo.Article.Descripcion_Graf_Lin_3 = descrGraf3
                                End If

                                ' The TPV, price-modifiable and sellable options are each written
                                ' as True or False, so every new article takes the option's value.
                                If articuloTpv Then
                                    articulo.Article.Es_Articulo_Vendible_TPV = True
                                Else
                                    articulo.Article.Es_Articulo_Vendible_TPV = False
                                End If

                                If precioModificable Then
                                    articulo.Article.Precio_Modificable = True
                                Else
                                    articulo.Article.Precio_Modificable = False
                                End If

                                If vendible Then
                                    articulo.Article.Es_Vendible = True
                                Else
                                    articulo.Article.Es_Vendible = False
                                End If

                                ' Only the create path calls this before validation; the short
                                ' update path validates the record read by Leer directly.
                                articulo.RellenaNulosCabecera()
                                ' A new article with validation errors is reported, not added to
                                ' the lookup and not saved.
                                errores = articulo.ListaErroresValidacion()

                                If errores.Length = 0 Then
                                    ' The UPC is kept both in the header and in the first
                                    ' coefficients row, and both are set before the save below.
                                    CType(articulo.Lin(3).Rows(0), Articulos_CoeficientesRow).UPC = upc
                                    articuloRow = articulos.NewArticulosRow
                                    articuloRow.Codigo = codArticulo
                                    ' Adding the row here makes later lines with the same code
                                    ' treat the article as existing.
                                    articulos.AddArticulosRow(articuloRow)
                                Else
                                    ' The entry carries the article code and the validation text.
                                    ' The line goes no further, because errores is not empty.
                                    If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7598), numLinea + 1, campos(0), errores, lineas(numLinea)))
                                End If
                            Else
                                ' Fields not assigned on this path keep their stored values, for
                                ' example PVP2 to PVP5 and Uds_Escandalladas.
                                articulo.Leer(codArticulo)

                                ' Update path: the description, units, department, price, both VAT
                                ' codes and the description copies are replaced from the file.
                                articulo.Article.Descripcion = campos(1)
                                articulo.Article.UPC = upc

                                articulo.Article.Cod_Depto_Venta = codDepartamento
                                articulo.Article.PVP1 = pvp1
                                ' As on creation, the purchase VAT code is set to the sales code,
                                ' replacing any purchase code that was stored.
                                articulo.Article.Cod_IVA_Compra = codIvaVenta
                                articulo.Article.Codigo_IVA_Venta = codIvaVenta
                                articulo.Article.Es_Inventariable = inventariable
                                articulo.Article.Descripcion_Ticket = campos(1)
                                articulo.Article.Descripcion_Display = campos(1)
                                articulo.Article.Descripcion_Cocina = campos(1)

                                If crearDescrAbrev Then
                                    CrearDescripcionAbreviada(campos(1), descrAbrev)
                                    articulo.Article.Descripcion_Abreviada = descrAbrev
                                End If
                                If crearDescrGraf Then
                                    CrearDescripcionesGraficas(campos(1), descrGraf1, descrGraf2, descrGraf3)
                                    articulo.Article.Descripcion_Graf_Lin_1 = descrGraf1
                                    articulo.Article.Descripcion_Graf_Lin_2 = descrGraf2
                                    articulo.Article.Descripcion_Graf_Lin_3 = descrGraf3
                                End If

                                If articuloTpv Then
                                    articulo.Article.Es_Articulo_Vendible_TPV = True
                                Else
                                    articulo.Article.Es_Articulo_Vendible_TPV = False
                                End If

                                If precioModificable Then
                                    articulo.Article.Precio_Modificable = True
                                Else
                                    articulo.Article.Precio_Modificable = False
                                End If

                                If vendible Then
                                    articulo.Article.Es_Vendible = True
                                Else
                                    articulo.Article.Es_Vendible = False
                                End If

                                ' The record read by Leer is validated as it stands after the
                                ' changes above.
                                errores = articulo.ListaErroresValidacion()
                                ' Articles marked Articulo_TyC, with serial numbers or with
                                ' traceability are never updated from the file. The message is
                                ' appended to any validation errors, so the line is reported and
                                ' not saved.
                                If articulo.Article.Articulo_TyC OrElse articulo.Article.Articulo_Con_Num_Serie OrElse articulo.Article.Articulo_Trazabilidad Then errores &= String.Format(Traduc(7599), numLinea + 1, campos(0))
                                ' Reported with the same entry as a new article that fails
                                ' validation.
                                If errores.Length > 0 Then
                                    If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7598), numLinea + 1, campos(0), errores, lineas(numLinea)))
                                End If

                            End If

                            ' errores is empty only when validation passed and, for an existing
                            ' article, none of the flags above is set. In every other case nothing
                            ' is saved.
                            If errores = "" Then
                                ' For a new article this repeats the assignment made before its
                                ' row was added; for an update it is the only place the
                                ' coefficients UPC is set. The indexing expects Lin(3) to hold at
                                ' least one row.
                                CType(articulo.Lin(3).Rows(0), Articulos_CoeficientesRow).UPC = upc

                                ' A failed save is reported. A new article's code was already
                                ' added to the lookup at validation and stays there, so a later
                                ' line with the same code takes the update path.
                                If Not articulo.Grabar(False, True, True, True) Then
                                    If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7600), numLinea + 1, campos(0), lineas(numLinea)))
                                End If

                            End If
                        Else
                            ' The code exists and the overwrite flag is N, so nothing is written
                            ' and the line is reported.
                            If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7601), numLinea + 1, campos(0), lineas(numLinea)))
                        End If
                    Else
                        ' An upper bound below 36 means fewer than 37 fields.
                        If campos.GetUpperBound(0) < 36 Then
                            If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7560), numLinea + 1, lineas(numLinea)))
                            Continue For
                        End If


                        ' The full layout repeats the short layout's code and description checks
                        ' with the same reports. It then reads family, subfamily, units, purchase
                        ' rate and inventory flag from fields 2 to 6.
                        If campos(0).Length < 1 OrElse campos(0).Length > 13 Then
                            If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7562), numLinea + 1, lineas(numLinea)))
                            Continue For
                        End If

                        If Not IsNumericoPuro(campos(0)) Then
                            If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7565), numLinea + 1, lineas(numLinea)))
                            Continue For
                        End If

                        Dim codigoNum As Decimal
                        If Not zDecimales.TryParseRenverel(campos(0), codigoNum) Then
                            If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(20086), numLinea + 1, lineas(numLinea)))
                            Continue For
                        End If

                        If codigoNum < 1 Or codigoNum > 9999999999999D Then
                            If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(20087), numLinea + 1, lineas(numLinea)))
                            Continue For
                        End If

                        If campos(1).Length > 40 Then
                            campos(1) = campos(1).Substring(0, 40)
                            If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7568), numLinea + 1, lineas(numLinea)))
                        End If

                        ' Family is field 2, parsed as a decimal so the whole-number and range
                        ' checks can report separately.
                        Dim codFamilia As Decimal
                        If Not zDecimales.TryParseRenverel(campos(2), codFamilia) Then
                            If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7602), numLinea + 1, lineas(numLinea)))
                            Continue For
                        End If

                        If codFamilia <> Int(codFamilia) Then
                            If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7603), numLinea + 1, lineas(numLinea)))
                            Continue For
                        End If

                        ' 0 means no family. It is never created and is accepted even when no
                        ' family 0 exists.
                        If codFamilia < 0 Or codFamilia > 999 Then
                            If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7615), numLinea + 1, lineas(numLinea)))
                            Continue For
                        End If

                        ' Subfamily is field 3.
                        Dim codSubfamilia As Decimal
                        If Not zDecimales.TryParseRenverel(campos(3), codSubfamilia) Then
                            If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7616), numLinea + 1, lineas(numLinea)))
                            Continue For
                        End If

                        If codSubfamilia <> Int(codSubfamilia) Then
                            If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7618), numLinea + 1, lineas(numLinea)))
                            Continue For
                        End If

                        ' Same rule as the family: 0 means none.
                        If codSubfamilia < 0 Or codSubfamilia > 999 Then
                            If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7619), numLinea + 1, lineas(numLinea)))
                            Continue For
                        End If

                        ' Units are field 4 and go through zDecimales.FUdsAlmacen. Whether they
                        ' are stored depends on the flag in field 27.
                        If Not zDecimales.TryParseRenverel(campos(4), upc) Then
                            If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7570), numLinea + 1, lineas(numLinea)))
                            Continue For
                        End If
                        upc = zDecimales.FUdsAlmacen(upc)


                        Dim porcIvaCompra As Decimal
                        ' The purchase VAT rate in field 5 follows the same parse, range and
                        ' rounding rules as the sales rate.
                        If Not zDecimales.TryParseRenverel(campos(5), porcIvaCompra) Then
                            If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7620), numLinea + 1, lineas(numLinea), AppState.GeneralParams.Nombre_Impuesto_Corto))
                            Continue For
                        End If

                        If porcIvaCompra < 0 Or porcIvaCompra > 100 Then
                            If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7621), numLinea + 1, lineas(numLinea), AppState.GeneralParams.Nombre_Impuesto_Corto))
                            Continue For
                        End If

                        porcIvaCompra = zDecimales.RoundRenverel(porcIvaCompra, 2, MidpointRounding.AwayFromZero)

                        ' Field 6 is the inventory flag here. Field 7 is not read by this method,
                        ' and the department comes from field 8.
                        If campos(6) <> "S" And campos(6) <> "N" Then
                            If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7622), numLinea + 1, lineas(numLinea)))
                            Continue For
                        End If


                        If Not zDecimales.TryParseRenverel(campos(8), codDepartamento) Then
                            If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7572), numLinea + 1, lineas(numLinea)))
                            Continue For
                        End If

                        If codDepartamento <> Int(codDepartamento) Then
                            If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7575), numLinea + 1, lineas(numLinea)))
                            Continue For
                        End If
                        ' In the full layout 0 is allowed and means no department. The lookup
                        ' below never creates 0 and accepts it even when there is no department 0.
                        If codDepartamento < 0 Or codDepartamento > 999 Then
                            If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7578), numLinea + 1, lineas(numLinea)))
                            Continue For
                        End If


                        Dim pvp1 As Decimal
                        ' Prices 1 to 5 come from fields 9 to 13. All five must parse even when
                        ' their flags in fields 28 to 32 say the file's price is not used.
                        If Not zDecimales.TryParseRenverel(campos(9), pvp1) Then
                            If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7579), numLinea + 1, lineas(numLinea)))
                            Continue For
                        End If
                        Dim pvp2 As Decimal
                        If Not zDecimales.TryParseRenverel(campos(10), pvp2) Then
                            If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7623), numLinea + 1, lineas(numLinea)))
                            Continue For
                        End If
                        Dim pvp3 As Decimal
                        If Not zDecimales.TryParseRenverel(campos(11), pvp3) Then
                            If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7624), numLinea + 1, lineas(numLinea)))
                            Continue For
                        End If
                        Dim pvp4 As Decimal
                        If Not zDecimales.TryParseRenverel(campos(12), pvp4) Then
                            If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7625), numLinea + 1, lineas(numLinea)))
                            Continue For
                        End If
                        Dim pvp5 As Decimal
                        If Not zDecimales.TryParseRenverel(campos(13), pvp5) Then
                            If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7626), numLinea + 1, lineas(numLinea)))
                            Continue For
                        End If

                        ' Rounding through FPrecio happens only after all five prices have parsed.
                        pvp1 = zDecimales.FPrecio(pvp1)
                        pvp2 = zDecimales.FPrecio(pvp2)
                        pvp3 = zDecimales.FPrecio(pvp3)
                        pvp4 = zDecimales.FPrecio(pvp4)
                        pvp5 = zDecimales.FPrecio(pvp5)

                        Dim porcIvaVenta As Decimal
                        ' The sales VAT rate is field 14.
                        If Not zDecimales.TryParseRenverel(campos(14), porcIvaVenta) Then
                            If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7581), numLinea + 1, lineas(numLinea), AppState.GeneralParams.Nombre_Impuesto_Corto))
                            Continue For
                        End If

                        If porcIvaVenta < 0 Or porcIvaVenta > 100 Then
                            If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7583), numLinea + 1, lineas(numLinea), AppState.GeneralParams.Nombre_Impuesto_Corto))
                            Continue For
                        End If

                        porcIvaVenta = zDecimales.RoundRenverel(porcIvaVenta, 2, MidpointRounding.AwayFromZero)


                        ' Field 15 sets Es_Peso, field 16 Es_Vendible and field 17
                        ' Es_Comisionable, and each must be exactly S or N.
                        If campos(15) <> "S" And campos(15) <> "N" Then
                            If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7627), numLinea + 1, lineas(numLinea)))
                            Continue For
                        End If
                        If campos(16) <> "S" And campos(16) <> "N" Then
                            If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7628), numLinea + 1, lineas(numLinea)))
                            Continue For
                        End If
                        If campos(17) <> "S" And campos(17) <> "N" Then
                            If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7630), numLinea + 1, lineas(numLinea)))
                            Continue For
                        End If

                        ' Truncations in this block follow the same rule: the value is cut,
                        ' reported, and the line carries on.
                        If campos(18).Length > 10 Then
                            campos(18) = campos(18).Substring(0, 10)
                            If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7632), numLinea + 1, lineas(numLinea)))
                        End If

                        ' Field 19 is the ticket description and field 20 the display description,
                        ' both limited to 40 characters.
                        If campos(19).Length > 40 Then
                            campos(19) = campos(19).Substring(0, 40)
                            If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7633), numLinea + 1, lineas(numLinea)))
                        End If

                        If campos(20).Length > 40 Then
                            campos(20) = campos(20).Substring(0, 40)
                            If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7634), numLinea + 1, lineas(numLinea)))
                        End If

                        ' Fields 21 to 23 are the three graphic lines, 7 characters each, the same
                        ' width CrearDescripcionesGraficas produces.
                        If campos(21).Length > 7 Then
                            campos(21) = campos(21).Substring(0, 7)
                            If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7635), numLinea + 1, lineas(numLinea)))
                        End If

                        If campos(22).Length > 7 Then
                            campos(22) = campos(22).Substring(0, 7)
                            If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7636), numLinea + 1, lineas(numLinea)))
                        End If

                        If campos(23).Length > 7 Then
                            campos(23) = campos(23).Substring(0, 7)
                            If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7638), numLinea + 1, lineas(numLinea)))
                        End If

                        Dim proporcion As Decimal
                        ' Field 24 is stored as Proporcion_Ud_Superior.
                        If Not zDecimales.TryParseRenverel(campos(24), proporcion) Then
                            If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7640), numLinea + 1, lineas(numLinea)))
                            Continue For
                        End If
                        ' Rounds to five decimals, for example 0.333333 becomes 0.33333.
                        proporcion = zDecimales.RoundRenverel(proporcion, 5, MidpointRounding.AwayFromZero)

                        ' Field 25 is stored as Tipo_Envase_Unidad.
                        If campos(25).Length > 40 Then
                            campos(25) = campos(25).Substring(0, 40)
                            If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7641), numLinea + 1, lineas(numLinea)))
                        End If

                        Dim codProveedor As Decimal
                        ' Field 26 is the default supplier.
                        If Not zDecimales.TryParseRenverel(campos(26), codProveedor) Then
                            If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7642), numLinea + 1, lineas(numLinea)))
                            Continue For
                        End If

                        If codProveedor <> Int(codProveedor) Then
                            If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7644), numLinea + 1, lineas(numLinea)))
                            Continue For
                        End If

                        ' Supplier codes must be whole numbers from 0 to 999999999.
                        If codProveedor < 0 Or codProveedor > 999999999 Then
                            If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7645), numLinea + 1, lineas(numLinea)))
                            Continue For
                        End If

                        ' Field 27 says whether the units from field 4 are written.
                        If campos(27) <> "S" And campos(27) <> "N" Then
                            If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7646), numLinea + 1, lineas(numLinea)))
                            Continue For
                        End If

                        ' Fields 28 to 32 are the flags for PVP1 to PVP5, in that order.
                        If campos(28) <> "S" And campos(28) <> "N" Then
                            If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7647), numLinea + 1, lineas(numLinea)))
                            Continue For
                        End If

                        If campos(29) <> "S" And campos(29) <> "N" Then
                            If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7648), numLinea + 1, lineas(numLinea)))
                            Continue For
                        End If

                        If campos(30) <> "S" And campos(30) <> "N" Then
                            If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7649), numLinea + 1, lineas(numLinea)))
                            Continue For
                        End If

                        If campos(31) <> "S" And campos(31) <> "N" Then
                            If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7650), numLinea + 1, lineas(numLinea)))
                            Continue For
                        End If

                        If campos(32) <> "S" And campos(32) <> "N" Then
                            If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7651), numLinea + 1, lineas(numLinea)))
                            Continue For
                        End If

                        ' Fields 33 to 35 are the three label descriptions, 30 characters each.
                        If campos(33).Length > 30 Then
                            campos(33) = campos(33).Substring(0, 30)
                            If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7652), numLinea + 1, lineas(numLinea)))
                        End If


                        If campos(34).Length > 30 Then
                            campos(34) = campos(34).Substring(0, 30)
                            If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7653), numLinea + 1, lineas(numLinea)))
                        End If


                        If campos(35).Length > 30 Then
                            campos(35) = campos(35).Substring(0, 30)
                            If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7654), numLinea + 1, lineas(numLinea)))
                        End If

                        ' Field 36 is the overwrite flag, and a bad value gets the same report as
                        ' the short layout's flag.
                        If campos(36) <> "S" And campos(36) <> "N" Then
                            If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7585), numLinea + 1, lineas(numLinea)))
                            Continue For
                        End If

                        ' A sellable article (field 16 = S) must have a department. Department 0
                        ' is accepted only for articles that are not sold.
                        If campos(16) = "S" AndAlso codDepartamento = 0 Then
                            If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7655), numLinea + 1, lineas(numLinea)))
                            Continue For
                        End If
                        ' All field checks end here. From this point a line may create records
                        ' before it fails.
                        encontrado = False
                        ' Purchase rates are matched and created by the same rules as sales rates,
                        ' but with their own counter.
                        For Each ivaRow In tablaIva.Select
                            If ivaRow.Iva = porcIvaCompra Then
                                codIvaCompra = ivaRow.Codigo
                                encontrado = True
                                Exit For
                            End If
                        Next
                        If Not encontrado Then
                            If crearIvaCompra Then
                                ' Before advancing, the purchase counter catches up with the sales
                                ' counter. For example, if both start at 5 and earlier lines
                                ' created sales codes 6 to 8, the next new purchase rate gets 9,
                                ' not 6.
                                If ultimoIvaVenta > ultimoIvaCompra Then ultimoIvaCompra = ultimoIvaVenta
                                ' The limit of 99 applies to this counter too, and it also never
                                ' goes back down.
                                ultimoIvaCompra += 1
                                If ultimoIvaCompra > 99 Then
                                    If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7656), numLinea + 1, lineas(numLinea), AppState.GeneralParams.Nombre_Impuesto_Corto))
                                    Continue For
                                End If

                                impuesto.Nuevo(ultimoIvaCompra)
                                impuesto.Cabecera.Iva = porcIvaCompra
                                impuesto.RellenaNulosCabecera()
                                ' The saved rate is added to tablaIva, so the sales lookup below
                                ' already finds it on this same line.
                                If impuesto.Grabar(False, True, True, True) Then
                                    ivaRow = tablaIva.NewIvaRow
                                    ivaRow.Codigo = ultimoIvaCompra
                                    ivaRow.Iva = porcIvaCompra

                                    tablaIva.AddIvaRow(ivaRow)
                                    codIvaCompra = ultimoIvaCompra
                                Else
                                    ' The same report covers both the limit and a failed save.
                                    If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7656), numLinea + 1, lineas(numLinea), AppState.GeneralParams.Nombre_Impuesto_Corto))
                                    Continue For
                                End If

                            Else
                                ' Creation is off and the purchase rate is unknown, so the line is
                                ' rejected.
                                If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7657), numLinea + 1, lineas(numLinea), AppState.GeneralParams.Nombre_Impuesto_Corto))
                                Continue For
                            End If
                        End If

                        ' Moves the sales counter past any code the purchase step has just taken,
                        ' so the sales step below never gives the same new VAT code to two
                        ' different rates.
                        If ultimoIvaCompra > ultimoIvaVenta Then ultimoIvaVenta = ultimoIvaCompra

                        encontrado = False
                        ' This scan also sees a rate the purchase step has just created, so equal
                        ' purchase and sales rates on one line share a code. For example, if 10 is
                        ' new and the purchase step creates it as code 6, the sales lookup finds
                        ' 6.
                        For Each ivaRow In tablaIva.Select
                            If ivaRow.Iva = porcIvaVenta Then
                                codIvaVenta = ivaRow.Codigo
                                encontrado = True
                                Exit For
                            End If
                        Next
                        If Not encontrado Then
                            If crearIvaVenta Then
                                ' New sales codes start above every code taken by either step so
                                ' far.
                                ultimoIvaVenta += 1
                                If ultimoIvaVenta > 99 Then
                                    If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7658), numLinea + 1, lineas(numLinea), AppState.GeneralParams.Nombre_Impuesto_Corto))
                                    Continue For
                                End If

                                impuesto.Nuevo(ultimoIvaVenta)
                                impuesto.Cabecera.Iva = porcIvaVenta
                                impuesto.RellenaNulosCabecera()
                                If impuesto.Grabar(False, True, True, True) Then
                                    ivaRow = tablaIva.NewIvaRow
                                    ivaRow.Codigo = ultimoIvaVenta
                                    ivaRow.Iva = porcIvaVenta

                                    tablaIva.AddIvaRow(ivaRow)
                                    codIvaVenta = ultimoIvaVenta
                                Else
                                    If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7658), numLinea + 1, lineas(numLinea), AppState.GeneralParams.Nombre_Impuesto_Corto))
                                    Continue For
                                End If

                            Else
                                ' Creation is off and the sales rate is unknown; this is the same
                                ' report as in the short layout.
                                If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7590), numLinea + 1, lineas(numLinea), AppState.GeneralParams.Nombre_Impuesto_Corto))
                                Continue For
                            End If
                        End If



                        ' Family, subfamily and department are resolved in that order, after both
                        ' VAT rates. A record created in an earlier step stays if a later step
                        ' rejects the line.
                        familiaRow = tablaFamilias.FindByCodigo(codFamilia)
                        If familiaRow Is Nothing Then
                            If crearFamilia Then
                                ' With creation on, a missing code 0 passes without error; only
                                ' codes from 1 upward are created.
                                If codFamilia > 0 Then
                                    ' The family code comes from the file, and its description is
                                    ' a translated text with the code filled in.
                                    familia.Nuevo(codFamilia)
                                    familia.Cabecera.Descripcion = String.Format(Traduc(7659), codFamilia.ToString)
                                    familia.RellenaNulosCabecera()

                                    If familia.Grabar(False, True, True, True) Then
                                        familiaRow = tablaFamilias.NewFamiliasRow
                                        familiaRow.Codigo = codFamilia
                                        tablaFamilias.AddFamiliasRow(familiaRow)
                                    Else
                                        If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7660), numLinea + 1, lineas(numLinea)))
                                        Continue For
                                    End If
                                End If
                            Else
                                ' With creation off, only a missing code other than 0 rejects the
                                ' line.
                                If codFamilia <> 0 Then
                                    If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7661), numLinea + 1, lineas(numLinea)))
                                    Continue For
                                End If
                            End If
                        End If

                        ' The subfamily lookup follows the family rules exactly, including the
                        ' handling of 0.
                        subfamiliaRow = tablaSubFamilias.FindByCodigo(codSubfamilia)
                        If subfamiliaRow Is Nothing Then
                            If crearSubfamilia Then
                                If codSubfamilia > 0 Then
                                    subfamilia.Nuevo(codSubfamilia)
                                    subfamilia.Cabecera.Descripcion = String.Format(Traduc(7662), codSubfamilia.ToString)

                                    subfamilia.RellenaNulosCabecera()
                                    If subfamilia.Grabar(False, True, True, True) Then
                                        subfamiliaRow = tablaSubFamilias.NewSubFamiliasRow
                                        subfamiliaRow.Codigo = codSubfamilia
                                        tablaSubFamilias.AddSubFamiliasRow(subfamiliaRow)
                                    Else
                                        If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7663), numLinea + 1, lineas(numLinea)))
                                        Continue For
                                    End If
                                End If
                            Else
                                If codSubfamilia <> 0 Then
                                    If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7664), numLinea + 1, lineas(numLinea)))
                                    Continue For
                                End If
                            End If
                        End If

                        ' The department follows the same rules. A sellable article never reaches
                        ' here with department 0, because of the check above.
                        departamentoRow = tablaDepartamentos.FindByCodigo(codDepartamento)
                        If departamentoRow Is Nothing Then
                            If crearDepartamento Then
                                If codDepartamento > 0 Then
                                    departamento.Nuevo(codDepartamento)
                                    departamento.CurrentRow.Descripcion = String.Format(Traduc(7594), codDepartamento.ToString)
                                    departamento.CurrentRow.Descripcion_Abreviada = String.Format(Traduc(7595), codDepartamento.ToString)
                                    departamento.CurrentRow.Nivel_Impresion = 1
                                    departamento.CurrentRow.Tipo_Agrupacion_General = 1

                                    departamento.RellenaNulosCabecera()
                                    If departamento.Grabar(False, True, True, True) Then
                                        departamentoRow = tablaDepartamentos.NewDepartamentosRow
                                        departamentoRow.Codigo = codDepartamento
                                        tablaDepartamentos.AddDepartamentosRow(departamentoRow)
                                    Else
                                        If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7596), numLinea + 1, lineas(numLinea)))
                                        Continue For
                                    End If
                                End If
                            Else
                                If codDepartamento <> 0 Then
                                    If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7597), numLinea + 1, lineas(numLinea)))
                                    Continue For
                                End If
                            End If
                        End If

                        ' The supplier lookup is the last creation step before the article itself.
                        proveedorRow = tablaProveedores.FindByCodigo(codProveedor)
                        ' Supplier 0 means none and is never treated as missing or created.
                        If (proveedorRow Is Nothing) And (codProveedor > 0) Then
                            If crearProveedor Then
                                proveedor.Nuevo(codProveedor)
                                ' A created supplier gets a name built from its code and payment
                                ' method 1.
                                proveedor.Cabecera.Nombre = String.Format(Traduc(7666), codProveedor.ToString)
                                proveedor.Cabecera.Forma_Pago = 1
                                proveedor.RellenaNulosCabecera()
                                If proveedor.Grabar(False, True, True, True) Then
                                    proveedorRow = tablaProveedores.NewProveedoresRow
                                    proveedorRow.Codigo = codProveedor
                                    tablaProveedores.AddProveedoresRow(proveedorRow)
                                Else
                                    If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7667), numLinea + 1, lineas(numLinea)))
                                    Continue For
                                End If
                            Else
                                If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7668), numLinea + 1, lineas(numLinea)))
                                Continue For
                            End If
                        End If

                        ' CDec converts the code text; the checks above keep it within 1 to
                        ' 9999999999999.
                        codArticulo = CDec(campos(0))

                        ' This is the same lookup as in the short layout, so a repeated code is
                        ' treated as an update on its second line.
                        If articulos.FindByCodigo(codArticulo) IsNot Nothing Then existe = True Else existe = False

                        ' Field 36 is the overwrite flag in this layout.
                        If Not (existe) Or (existe And campos(36) = "S") Then
                            If Not existe Then
                                articulo.Nuevo(codArticulo)
                                articulo.Article.Descripcion = campos(1)

                                ' Family and subfamily 0 are stored as 0.
                                articulo.Article.CodFamilia = codFamilia
                                articulo.Article.CodSubfamilia = codSubfamilia
                                articulo.Article.Uds_Escandalladas = 0

                                ' Field 27 decides whether the file's units value is used. With N,
                                ' a new article gets 0 here and the coefficients row below is not
                                ' touched.
                                If campos(27) = "S" Then
                                    articulo.Article.UPC = upc
                                Else
                                    articulo.Article.UPC = 0
                                End If
                                ' In this layout the purchase and sales VAT codes are set
                                ' separately.
                                articulo.Article.Cod_IVA_Compra = codIvaCompra

                                ' In the full layout field 6 is the inventory flag; the overwrite
                                ' flag is field 36.
                                If campos(6) = "S" Then
                                    articulo.Article.Es_Inventariable = True
                                Else
                                    articulo.Article.Es_Inventariable = False
                                End If

                                articulo.Article.Cod_Depto_Venta = codDepartamento

                                ' Fields 28 to 32 each say whether the matching price column is
                                ' taken from the file. With N, a new article gets 0 for that
                                ' price.
                                If campos(28) = "S" Then
                                    articulo.Article.PVP1 = pvp1
                                Else
                                    articulo.Article.PVP1 = 0
                                End If

                                If campos(29) = "S" Then
                                    articulo.Article.PVP2 = pvp2
                                Else
                                    articulo.Article.PVP2 = 0
                                End If

                                If campos(30) = "S" Then
                                    articulo.Article.PVP3 = pvp3
                                Else
                                    articulo.Article.PVP3 = 0
                                End If

                                If campos(31) = "S" Then
                                    articulo.Article.PVP4 = pvp4
                                Else
                                    articulo.Article.PVP4 = 0
                                End If

                                If campos(32) = "S" Then
                                    articulo.Article.PVP5 = pvp5
                                Else
                                    articulo.Article.PVP5 = 0
                                End If

                                articulo.Article.Codigo_IVA_Venta = codIvaVenta

                                If campos(15) = "S" Then
                                    articulo.Article.Es_Peso = True
                                Else
                                    articulo.Article.Es_Peso = False
                                End If

                                ' Field 16 decides selling here; the vendible option further down
                                ' can still turn it on.
                                If campos(16) = "S" Then
                                    articulo.Article.Es_Vendible = True
                                Else
                                    articulo.Article.Es_Vendible = False
                                End If


                                If campos(17) = "S" Then
                                    articulo.Article.Es_Comisionable = True
                                Else
                                    articulo.Article.Es_Comisionable = False
                                End If

                                ' These values from the file stand unless the description options
                                ' below replace them.
                                articulo.Article.Descripcion_Abreviada = campos(18)
                                articulo.Article.Descripcion_Ticket = campos(19)
                                articulo.Article.Descripcion_Display = campos(20)

                                articulo.Article.Descripcion_Cocina = campos(1)

                                articulo.Article.Descripcion_Graf_Lin_1 = campos(21)
                                articulo.Article.Descripcion_Graf_Lin_2 = campos(22)
                                articulo.Article.Descripcion_Graf_Lin_3 = campos(23)

                                articulo.Article.Proporcion_Ud_Superior = proporcion
                                articulo.Article.Tipo_Envase_Unidad = campos(25)

                                ' Supplier 0 is stored as it is.
                                articulo.Article.Proveedor_Por_Defecto = codProveedor

                                articulo.Article.Descrip_Etiqueta_1 = campos(33)
                                articulo.Article.Descrip_Etiqueta_2 = campos(34)
                                articulo.Article.Descrip_Etiqueta_3 = campos(35)
                                articulo.Article.Descripcion_Cocina = campos(1)
                                ' The three free flags are set to False on every article created
                                ' or updated in this layout.
                                articulo.Article.Libre1 = False
                                articulo.Article.Libre2 = False
                                articulo.Article.Libre3 = False

                                ' These options run after the file's own short and graphic
                                ' descriptions have been assigned. When enabled, they replace
                                ' fields 18 and 21 to 23 with values built from the main
                                ' description.
                                If crearDescrAbrev Then
                                    CrearDescripcionAbreviada(campos(1), descrAbrev)
                                    articulo.Article.Descripcion_Abreviada = descrAbrev
                                End If
                                If crearDescrGraf Then
                                    CrearDescripcionesGraficas(campos(1), descrGraf1, descrGraf2, descrGraf3)
                                    articulo.Article.Descripcion_Graf_Lin_1 = descrGraf1
                                    articulo.Article.Descripcion_Graf_Lin_2 = descrGraf2
                                    articulo.Article.Descripcion_Graf_Lin_3 = descrGraf3
                                End If

                                If articuloTpv Then
                                    articulo.Article.Es_Articulo_Vendible_TPV = True
                                Else
                                    articulo.Article.Es_Articulo_Vendible_TPV = False
                                End If


                                If precioModificable Then
                                    articulo.Article.Precio_Modificable = True
                                Else
                                    articulo.Article.Precio_Modificable = False
                                End If


                                ' Unlike the short layout, this option can only switch selling on.
                                ' With it off, the value from field 16 set above stays. It must
                                ' come after that assignment or the file would override it.
                                If vendible Then
                                    articulo.Article.Es_Vendible = True
                                End If

                                articulo.RellenaNulosCabecera()
                                ' Validation runs after RellenaNulosCabecera, as on the short
                                ' create path.
                                errores = articulo.ListaErroresValidacion()

                                If errores.Length = 0 Then
                                    ' With field 27 set to N, the coefficients row keeps what
                                    ' Nuevo gave it.
                                    If campos(27) = "S" Then
                                        CType(articulo.Lin(3).Rows(0), Articulos_CoeficientesRow).UPC = upc
                                    End If
                                    articuloRow = articulos.NewArticulosRow
                                    articuloRow.Codigo = codArticulo
                                    articulos.AddArticulosRow(articuloRow)
                                Else
                                    If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7598), numLinea + 1, campos(0), errores, lineas(numLinea)))
                                End If
                            Else
                                ' Update path: every field is overwritten from the file except the
                                ' units and any price whose flag is N.
                                articulo.Leer(codArticulo)
                                articulo.Article.Descripcion = campos(1)

                                articulo.Article.CodFamilia = codFamilia
                                articulo.Article.CodSubfamilia = codSubfamilia

                                ' With field 27 set to N, the stored UPC is left as it is.
                                If campos(27) = "S" Then
                                    articulo.Article.UPC = upc
                                End If
                                articulo.Article.Cod_IVA_Compra = codIvaCompra

                                If campos(6) = "S" Then
                                    articulo.Article.Es_Inventariable = True
                                Else
                                    articulo.Article.Es_Inventariable = False
                                End If

                                articulo.Article.Cod_Depto_Venta = codDepartamento

                                ' On update an N flag leaves the stored price unchanged, whereas
                                ' on creation it sets the price to 0.
                                If campos(28) = "S" Then
                                    articulo.Article.PVP1 = pvp1
                                End If

                                If campos(29) = "S" Then
                                    articulo.Article.PVP2 = pvp2
                                End If

                                If campos(30) = "S" Then
                                    articulo.Article.PVP3 = pvp3
                                End If

                                If campos(31) = "S" Then
                                    articulo.Article.PVP4 = pvp4
                                End If

                                If campos(32) = "S" Then
                                    articulo.Article.PVP5 = pvp5
                                End If

                                articulo.Article.Codigo_IVA_Venta = codIvaVenta

                                If campos(15) = "S" Then
                                    articulo.Article.Es_Peso = True
                                Else
                                    articulo.Article.Es_Peso = False
                                End If

                                If campos(16) = "S" Then
                                    articulo.Article.Es_Vendible = True
                                Else
                                    articulo.Article.Es_Vendible = False
                                End If


                                If campos(17) = "S" Then
                                    articulo.Article.Es_Comisionable = True
                                Else
                                    articulo.Article.Es_Comisionable = False
                                End If

                                ' The file's descriptions replace the stored ones even when the
                                ' field is empty, unless the description options rebuild them
                                ' below.
                                articulo.Article.Descripcion_Abreviada = campos(18)
                                articulo.Article.Descripcion_Ticket = campos(19)
                                articulo.Article.Descripcion_Display = campos(20)
                                articulo.Article.Descripcion_Cocina = campos(1)
                                articulo.Article.Descripcion_Graf_Lin_1 = campos(21)
                                articulo.Article.Descripcion_Graf_Lin_2 = campos(22)
                                articulo.Article.Descripcion_Graf_Lin_3 = campos(23)

                                articulo.Article.Proporcion_Ud_Superior = proporcion
                                articulo.Article.Tipo_Envase_Unidad = campos(25)

                                articulo.Article.Proveedor_Por_Defecto = codProveedor

                                articulo.Article.Descrip_Etiqueta_1 = campos(33)
                                articulo.Article.Descrip_Etiqueta_2 = campos(34)
                                articulo.Article.Descrip_Etiqueta_3 = campos(35)
                                articulo.Article.Descripcion_Cocina = campos(1)
                                articulo.Article.Libre1 = False
                                articulo.Article.Libre2 = False
                                articulo.Article.Libre3 = False

                                If crearDescrAbrev Then
                                    CrearDescripcionAbreviada(campos(1), descrAbrev)
                                    articulo.Article.Descripcion_Abreviada = descrAbrev
                                End If
                                If crearDescrGraf Then
                                    CrearDescripcionesGraficas(campos(1), descrGraf1, descrGraf2, descrGraf3)
                                    articulo.Article.Descripcion_Graf_Lin_1 = descrGraf1
                                    articulo.Article.Descripcion_Graf_Lin_2 = descrGraf2
                                    articulo.Article.Descripcion_Graf_Lin_3 = descrGraf3
                                End If
                                If articuloTpv Then
                                    articulo.Article.Es_Articulo_Vendible_TPV = True
                                Else
                                    articulo.Article.Es_Articulo_Vendible_TPV = False
                                End If


                                If precioModificable Then
                                    articulo.Article.Precio_Modificable = True
                                Else
                                    articulo.Article.Precio_Modificable = False
                                End If


                                ' With the option off, field 16 decides, so an update can switch
                                ' selling off.
                                If vendible Then
                                    articulo.Article.Es_Vendible = True
                                End If
                                ' As in the short layout, the record read by Leer is validated
                                ' without RellenaNulosCabecera.
                                errores = articulo.ListaErroresValidacion()
                                ' The blocking rule is the same as in the short layout: the
                                ' message is appended to errores, so the update is not saved.
                                If articulo.Article.Articulo_TyC OrElse articulo.Article.Articulo_Con_Num_Serie OrElse articulo.Article.Articulo_Trazabilidad Then errores &= String.Format(Traduc(7599), numLinea + 1, campos(0))

                                ' Any validation error or blocking flag rejects the update, and
                                ' the report entry includes the error text.
                                If errores.Length > 0 Then
                                    If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7598), numLinea + 1, campos(0), errores, lineas(numLinea)))
                                End If

                            End If
                            ' Reached by both paths. errores is empty only when a new article
                            ' passed validation, or an update passed validation with no blocking
                            ' flag.
                            If errores = "" Then
                                ' The coefficients row follows the same field 27 rule as the
                                ' header.
                                If campos(27) = "S" Then
                                    CType(articulo.Lin(3).Rows(0), Articulos_CoeficientesRow).UPC = upc
                                End If
                                ' A failed save is reported, and for a new article its code stays
                                ' in the lookup table.
                                If Not articulo.Grabar(False, True, True, True) Then
                                    If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7600), numLinea + 1, campos(0), lineas(numLinea)))
                                End If

                            End If
                        Else
                            ' The code exists and field 36 is N, so the line is reported and
                            ' skipped.
                            If rapport Then EventLogger.WriteRapportLine(String.Format(Traduc(7601), numLinea + 1, campos(0), lineas(numLinea)))
                        End If
                    End If
                End If
            Next

        End If


    End Sub

End Class
