' Imports supplier text files into the article and purchase-note tables, driven by paths and
' defaults in a DTZensalix4Row and reporting through one accumulated text file. ImportArticles
' checks five tax codes and the default family, subfamily and department, then reads price files
' into a dictionary, then article files that create or overwrite articles using those prices, and
' last alternate-code files that add lines to existing articles. ImportPurchaseNotes checks
' supplier, warehouse and tax codes, then builds one purchase note per file from its CAB and LIN
' lines. Files read successfully are renamed with a "z" prefix.
Imports ControlFiscal
Imports CapaDatos.DsEmpresas
Imports CapaDatos
Imports CapaDatos.DsPartes
Imports CapaDatos_Stocks.DsAlbaranesC
Imports CapaDatos_Stocks.DsFacturasC
Imports CapaUtil
Imports CapaDatos_Stocks

'----------------------------------------------------
Partial Public Class ImportProcessor4

    '----------------------------------------------------
    Public Shared Sub ImportArticles(ByVal params As DsImportaciones.DTZensalix4Row, ByVal CodigoIva4 As Decimal, ByVal CodigoIva10 As Decimal, ByVal CodigoIva21 As Decimal, ByVal CodigoIva0 As Decimal, ByVal CodigoIva5 As Decimal)
        ' Report text accumulates here; each flush calls WriteAllText with append False, so the
        ' report file is rewritten whole and always holds everything appended so far in this run.
        Dim sb As New Text.StringBuilder

        ' When Rapport is False nothing is ever appended or written, but every skip and early exit
        ' still happens the same way.
        Dim lRapport As Boolean = params.Rapport
        Dim lFicheroRapport As String = params.FicheroRapport

        Dim lRutaArticulos As String = params.RutaArticulos
        Dim lFamArticulos As Decimal = params.FamArticulos
        Dim lSubfamArticulos As Decimal = params.SubfamArticulos
        Dim lDeptoArticulos As Decimal = params.DeptoArticulos
        Dim lPrecioConIVA As Boolean = params.PrecioConIVA
        Dim lSobreArticulos As Boolean = params.SobreArticulos

        ' A missing article folder ends the import at once, before any report heading is written.
        If Not My.Computer.FileSystem.DirectoryExists(lRutaArticulos) Then Exit Sub
        '---------------------------------------

        Dim zt As New CapaUtil.zTableAdapter
        Dim zt1 As New CapaUtil.zTableAdapter
        Dim recFicheroPrecios As String
        Dim eltxt As String
        Dim arrlineas As String() = Nothing
        Dim precArray As String
        Dim contArray As Integer
        Dim codigo_articulo As Decimal
        Dim precio As Decimal
        Dim field_strings As String()
        '--------------------------------------------
        Dim dt_iva As New CapaDatos.DsIva.IvaDataTable
        Dim filter_string As String
        Dim codigo4 As Decimal
        Dim codigo5 As Decimal
        Dim codigo10 As Decimal
        Dim codigo21 As Decimal
        Dim codigo0 As Decimal
        '--------------------------------------------

        Dim arrlineas_art As String() = Nothing
        Dim arrlinea As String
        Dim contArray_art As Integer
        Dim cod_iva As Decimal
        Dim fs_Articulos As String
        '--------------------------------------------
        'Definir un nuevo articulo
        Dim art As New ArticuloMantenimiento(False, False, True, False, False, False, False, False, False, False, False)
        Dim lCampoDescripcion As String
        '--------------------------------------------


        Dim arrlineas_altern As String()
        Dim arrlinea_altern As String
        Dim contArray_altern As Integer
        Dim cod_alternativo As Decimal
        Dim fs_alternativo As String
        '--------------------------------------------
        'Definir un nuevo articulo
        Dim art_a As New ArticuloMantenimiento(False, False, True, False, True, False, False, False, False, False, False)
        ' Refilled for each alternate line to test whether that alternate code is already used on
        ' any article.
        Dim lDtAlternativos As New CapaDatos.DsArticulos.Articulos_AlternativosDataTable
        Dim dr_a As CapaDatos.DsArticulos.Articulos_AlternativosRow
        '--------------------------------------------

        Dim hash_prices As New Dictionary(Of Decimal, Decimal)

        If lRapport Then
            sb.AppendLine("*ARTÍCULOS Y CÓDIGOS ALTERNATIVOS*")
        End If

        ' Loads the whole Iva table ordered by Codigo; the five lookups below all filter this one
        ' in-memory table.
        zt.Fill(dt_iva, "*", "Iva", "", "Codigo", False, True, "")

        ' Each rate passed in must match some row's Iva column; the matching row's Codigo is what
        ' gets stored on articles. The filter quotes the value, so the comparison is made against
        ' a string literal.
        filter_string = "Iva='" & CodigoIva4 & "'"
        Dim aquesta_row_iva As CapaDatos.DsIva.IvaRow = Nothing
        ' The loop exits on its first pass, leaving the variable at the first matching row; with
        ' no match the loop body never runs and it stays Nothing from its declaration.
        For Each aquesta_row_iva In dt_iva.Select(filter_string)
            Exit For
        Next
        ' Any one of the five rates missing stops the whole import before a single file is
        ' touched, with the same message whichever rate failed.
        If aquesta_row_iva IsNot Nothing Then
            codigo4 = aquesta_row_iva.Codigo
            Dim iva4 As Decimal = aquesta_row_iva.Iva
        Else
            If lRapport Then
                sb.AppendLine("ALGUNO DE LOS IVA'S NECESARIOS NO EXISTE EN LA TABLA DE IVA.")

                My.Computer.FileSystem.WriteAllText(lFicheroRapport, sb.ToString, False)
            End If
            Exit Sub
        End If

        ' The variable is reset to Nothing before each search; otherwise a failed search would
        ' keep the row found for the previous rate.
        filter_string = "Iva='" & CodigoIva10 & "'"
        aquesta_row_iva = Nothing
        For Each aquesta_row_iva In dt_iva.Select(filter_string)
            Exit For
        Next
        If aquesta_row_iva IsNot Nothing Then
            codigo10 = aquesta_row_iva.Codigo
            Dim iva10 As Decimal = aquesta_row_iva.Iva
        Else
            If lRapport Then
                sb.AppendLine("ALGUNO DE LOS IVA'S NECESARIOS NO EXISTE EN LA TABLA DE IVA.")

                My.Computer.FileSystem.WriteAllText(lFicheroRapport, sb.ToString, False)
            End If
            Exit Sub
        End If

        filter_string = "Iva='" & CodigoIva21 & "'"
        aquesta_row_iva = Nothing
        For Each aquesta_row_iva In dt_iva.Select(filter_string)
            Exit For
        Next
        If aquesta_row_iva IsNot Nothing Then
            codigo21 = aquesta_row_iva.Codigo
            Dim iva21 As Decimal = aquesta_row_iva.Iva
        Else
            If lRapport Then
                sb.AppendLine("ALGUNO DE LOS IVA'S NECESARIOS NO EXISTE EN LA TABLA DE IVA.")

                My.Computer.FileSystem.WriteAllText(lFicheroRapport, sb.ToString, False)
            End If
            Exit Sub
        End If

        filter_string = "Iva='" & CodigoIva0 & "'"
        aquesta_row_iva = Nothing
        For Each aquesta_row_iva In dt_iva.Select(filter_string)
            Exit For
        Next
        If aquesta_row_iva IsNot Nothing Then
            codigo0 = aquesta_row_iva.Codigo
            Dim iva0 As Decimal = aquesta_row_iva.Iva
        Else
            If lRapport Then
                sb.AppendLine("ALGUNO DE LOS IVA'S NECESARIOS NO EXISTE EN LA TABLA DE IVA.")

                My.Computer.FileSystem.WriteAllText(lFicheroRapport, sb.ToString, False)
            End If
            Exit Sub
        End If

        ' The five lookups run in the order 4, 10, 21, 0, 5; the order only decides which missing
        ' rate stops the import first.
        filter_string = "Iva='" & CodigoIva5 & "'"
        aquesta_row_iva = Nothing
        For Each aquesta_row_iva In dt_iva.Select(filter_string)
            Exit For
        Next
        If aquesta_row_iva IsNot Nothing Then
            codigo5 = aquesta_row_iva.Codigo
            Dim iva5 As Decimal = aquesta_row_iva.Iva
        Else
            If lRapport Then
                sb.AppendLine("ALGUNO DE LOS IVA'S NECESARIOS NO EXISTE EN LA TABLA DE IVA.")

                My.Computer.FileSystem.WriteAllText(lFicheroRapport, sb.ToString, False)
            End If
            Exit Sub
        End If

        ' Reused as the result of every Leer call below, from the lookup objects and from the
        ' article instances.
        Dim encontrado As Boolean

        'Comprobación de FAMILIA
        If lFamArticulos <= 0 Then
            If lRapport Then
                sb.AppendLine("LA FAMILIA POR DEFECTO ES 0. IMPOSIBLE REALIZAR LA IMPORTACIÓN.")

                My.Computer.FileSystem.WriteAllText(lFicheroRapport, sb.ToString, False)
            End If
            Exit Sub
        End If
        ' The default family must be positive and exist; it becomes the family of any article
        ' whose supplier family code has no mapped row in Familias.
        Dim fam As New FamilyLookup
        encontrado = fam.Leer(New Object() {lFamArticulos})
        If Not encontrado Then
            If lRapport Then
                sb.AppendFormat("LA FAMILIA ESPECIFICADA: {0} NO EXISTE. IMPOSIBLE REALIZAR LA IMPORTACIÓN." & vbNewLine, lFamArticulos)

                My.Computer.FileSystem.WriteAllText(lFicheroRapport, sb.ToString, False)
            End If
            Exit Sub
        End If

        'Comprobación de SUBFAMILIA
        If lSubfamArticulos <= 0 Then
            If lRapport Then
                sb.AppendLine("LA SUBFAMILIA POR DEFECTO ES 0. IMPOSIBLE REALIZAR LA IMPORTACIÓN.")

                My.Computer.FileSystem.WriteAllText(lFicheroRapport, sb.ToString, False)
            End If
            Exit Sub
        End If
        ' Every saved article gets this subfamily, so it must be positive and exist before any
        ' file is read.
        Dim sbfam As New SubfamilyLookup
        encontrado = sbfam.Leer(New Object() {lSubfamArticulos})
        If Not encontrado Then
            If lRapport Then
                sb.AppendFormat("LA SUBFAMILIA ESPECIFICADA: {0} NO EXISTE. IMPOSIBLE REALIZAR LA IMPORTACIÓN." & vbNewLine, lSubfamArticulos)

                My.Computer.FileSystem.WriteAllText(lFicheroRapport, sb.ToString, False)
            End If
            Exit Sub
        End If

        'Comprobación de DEPTO
        If lDeptoArticulos <= 0 Then
            If lRapport Then
                sb.AppendLine("EL DEPARTAMENTO POR DEFECTO ES 0. IMPOSIBLE REALIZAR LA IMPORTACIÓN.")

                My.Computer.FileSystem.WriteAllText(lFicheroRapport, sb.ToString, False)
            End If
            Exit Sub
        End If
        ' Every saved article also gets this department as its sales department, checked the same
        ' way.
        Dim dpt As New DepartmentLookup(False, False)
        encontrado = dpt.Leer(New Object() {lDeptoArticulos})
        If Not encontrado Then
            If lRapport Then
                sb.AppendFormat("EL DEPARTAMENTO ESPECIFICADO: {0} NO EXISTE. IMPOSIBLE REALIZAR LA IMPORTACIÓN." & vbNewLine, lDeptoArticulos)

                My.Computer.FileSystem.WriteAllText(lFicheroRapport, sb.ToString, False)
            End If
            Exit Sub
        End If

        'LEER ARTICULOS VRCRCPC####
        Dim dt_familias As New CapaDatos_Stocks.DsFamilias.FamiliasDataTable
        Dim zta As New CapaUtil.zTableAdapter
        Dim coeff_fam As Decimal
        ' Loaded once for all article files. It maps the supplier family code in
        ' Familia_ZensalixAlimentacio to the shop's family Codigo.
        zta.FillMasivo(dt_familias, "Codigo,Familia_ZensalixAlimentacio", "Familias", "", "Codigo", True, True, "")
        ' Price files are the first pass. Only top-level files whose names match the pattern are
        ' read, in the order GetFiles returns them.
        Dim lArticulos As Collections.ObjectModel.ReadOnlyCollection(Of String) = My.Computer.FileSystem.GetFiles(lRutaArticulos, FileIO.SearchOption.SearchTopLevelOnly, "vrcprccto*.*")
        For Each recFicheroPrecios In lArticulos
            '---------------------------------------------------------------------------------------------    
            Try
                ' A file that cannot be read is reported and skipped; because Continue For jumps
                ' past the rename, it keeps its name and is matched again on a later run.
                eltxt = CapaUtil.zClsAplicacion.FileSystemVB6.ReadAllTextVB6(recFicheroPrecios, 1252)
            Catch ex As Exception
                If lRapport Then
                    sb.AppendFormat("EL FICHERO DE PRECIOS: {0} ES DEMASIADO GRANDE O ERRÓNEO Y NO SERÁ PROCESADO." & vbNewLine, recFicheroPrecios)

                    My.Computer.FileSystem.WriteAllText(lFicheroRapport, sb.ToString, False)
                End If
                Continue For
            End Try
            ' Lines are split on CRLF and trimmed; blank lines are skipped.
            arrlineas = Split(eltxt, vbCrLf)
            For contArray = 0 To arrlineas.GetUpperBound(0)
                precArray = arrlineas(contArray).Trim
                If precArray <> "" Then
                    field_strings = Split(precArray, "|")
                    ' A price line needs at least five pipe-separated fields and the tag DET. For
                    ' "DET|123|x|4.50|5.45", the code is 123 and the price comes from field 3
                    ' (4.50) when PrecioConIVA is False, or from field 4 (5.45) when it is True.
                    If field_strings.GetUpperBound(0) >= 4 AndAlso field_strings(0) = "DET" Then
                        codigo_articulo = CDec(field_strings(1))
                        If Not lPrecioConIVA Then
                            precio = CapaUtil.zDecimales.CDecRenverel(field_strings(3), 0)
                        Else
                            precio = CapaUtil.zDecimales.CDecRenverel(field_strings(4), 0)
                        End If

                        ' A code seen again, in the same file or a later one, replaces the earlier
                        ' price: the last occurrence read wins.
                        If hash_prices.ContainsKey(codigo_articulo) Then
                            hash_prices(codigo_articulo) = precio
                        Else
                            hash_prices.Add(codigo_articulo, precio)
                        End If
                    End If
                End If
            Next
            ' Renaming with a "z" prefix means the name no longer starts with the search pattern,
            ' so the file is not picked up again.
            My.Computer.FileSystem.RenameFile(recFicheroPrecios, "z" & My.Computer.FileSystem.GetName(recFicheroPrecios))
        Next

        'Leer archivos ARTICULOS VRCRCTO###
        Dim lArticulos_vrcrcto As Collections.ObjectModel.ReadOnlyCollection(Of String) = My.Computer.FileSystem.GetFiles(lRutaArticulos, FileIO.SearchOption.SearchTopLevelOnly, "vrcrefcto*.*")
        ' Index of the last field an article line must have; field 44 supplies the ticket, display
        ' and kitchen descriptions.
        Dim campo_descripcion As Integer = 44
        For Each fs_Articulos In lArticulos_vrcrcto

            '--------------------------------------------
            Try
                eltxt = CapaUtil.zClsAplicacion.FileSystemVB6.ReadAllTextVB6(fs_Articulos, 1252)
            Catch ex As Exception
                If lRapport Then
                    sb.AppendFormat("EL FICHERO DE ARTÍCULOS: {0} ES DEMASIADO GRANDE O ERRÓNEO Y NO SERÁ PROCESADO." & vbNewLine, fs_Articulos)

                    My.Computer.FileSystem.WriteAllText(lFicheroRapport, sb.ToString, False)
                End If
                Continue For
            End Try
            '---------------------------------------------------------------------------------------------
            arrlineas_art = Split(eltxt, vbCrLf)
            For contArray_art = 0 To arrlineas_art.GetUpperBound(0)
                arrlinea = arrlineas_art(contArray_art).Trim
                If arrlinea <> "" Then
                    field_strings = Split(arrlinea, "|")
                    ' Requires at least 45 fields, which makes every index used below, up to 44,
                    ' safe to read.
                    If field_strings.GetUpperBound(0) >= campo_descripcion AndAlso field_strings(0) = "DET" Then
                        ' Only lines whose field 1 is A or M and whose field 4 is A are imported;
                        ' any other DET line is passed over without a report entry.
                        If (field_strings(1) = "A" Or field_strings(1) = "M") AndAlso field_strings(4) = "A" Then
                            ' The tax letter in field 6 must be one of B, M, A, E or X. A line
                            ' with any other letter is reported and skipped, which guarantees
                            ' cod_iva is assigned in both branches below.
                            If field_strings(6) <> "B" And field_strings(6) <> "M" And field_strings(6) <> "A" And field_strings(6) <> "E" And field_strings(6) <> "X" Then
                                If lRapport Then
                                    sb.AppendFormat("IVA INCORRECTO: {0}" & vbNewLine, arrlinea)

                                    My.Computer.FileSystem.WriteAllText(lFicheroRapport, sb.ToString, False)
                                End If

                            Else
                                'leer cabecera
                                codigo_articulo = CDec(field_strings(2))
                                ' Trimmed once here and reused unchanged for three descriptions in
                                ' both branches; unlike field 3, it is not cut to 40 characters.
                                field_strings(44) = field_strings(44).Trim
                                ' Whether the article already exists decides the branch: overwrite
                                ' an existing article or create a new one.
                                encontrado = art.Leer(codigo_articulo)
                                If encontrado Then
                                    ' With SobreArticulos off, an existing article is left
                                    ' untouched and only a report line is added.
                                    If lSobreArticulos Then
                                        'Overwrite article

                                        'Nos llevamos la familia del Zensalix2
                                        coeff_fam = 0
                                        ' The first family whose Familia_ZensalixAlimentacio equals
                                        ' field 9 is used. With no match, or with a Codigo of
                                        ' zero, the default family applies.
                                        Dim filRows() As Data.DataRow = dt_familias.Select("Familia_ZensalixAlimentacio=" + field_strings(9))
                                        For Each aquestaRow As CapaDatos_Stocks.DsFamilias.FamiliasRow In filRows
                                            coeff_fam = aquestaRow.Codigo
                                            Exit For
                                        Next
                                        ' For example, if field 9 is 12 and a Familias row has
                                        ' Familia_ZensalixAlimentacio 12 and Codigo 30, the
                                        ' article gets family 30; with no such row the default
                                        ' family applies.
                                        If coeff_fam > 0 Then
                                            art.Article.CodFamilia = coeff_fam
                                        Else
                                            art.Article.CodFamilia = lFamArticulos
                                        End If

                                        ' Subfamily and sales department ignore the file and
                                        ' always take the checked defaults.
                                        art.Article.CodSubfamilia = lSubfamArticulos
                                        art.Article.Cod_Depto_Venta = lDeptoArticulos

                                        lCampoDescripcion = field_strings(3).Trim
                                        ' Field 3 is trimmed and cut to at most 40 characters; a
                                        ' 45-character name keeps its first 40.
                                        If lCampoDescripcion.Length > 40 Then lCampoDescripcion = lCampoDescripcion.Substring(0, 40)
                                        art.Article.Descripcion = lCampoDescripcion
                                        ' Each letter picks one of the tax codes resolved at the
                                        ' start: A the CodigoIva4 row, M the 10 row, X the 21 row,
                                        ' B the 0 row and E the 5 row. Purchase and sales tax are
                                        ' set to the same code.
                                        If field_strings(6) = "A" Then cod_iva = codigo4
                                        If field_strings(6) = "M" Then cod_iva = codigo10
                                        If field_strings(6) = "X" Then cod_iva = codigo21
                                        If field_strings(6) = "B" Then cod_iva = codigo0
                                        If field_strings(6) = "E" Then cod_iva = codigo5
                                        art.Article.Cod_IVA_Compra = cod_iva
                                        art.Article.Codigo_IVA_Venta = cod_iva
                                        ' Without a price the line is skipped before saving; the
                                        ' fields already changed on art stay only in memory until
                                        ' the next Leer or Nuevo replaces them.
                                        If hash_prices.ContainsKey(codigo_articulo) Then
                                            precio = hash_prices(codigo_articulo)
                                        Else
                                            If lRapport Then
                                                sb.AppendFormat("PARA EL ARTÍCULO CON CÓDIGO {0} NO SE HA ENCONTRADO SU PRECIO >>> {1}" & vbCrLf, codigo_articulo, arrlinea)
                                                My.Computer.FileSystem.WriteAllText(lFicheroRapport, sb.ToString, False)
                                            End If
                                            Continue For
                                        End If
                                        ' The one imported price fills all five sale price levels.
                                        art.Article.PVP1 = precio
                                        art.Article.PVP2 = precio
                                        art.Article.PVP3 = precio
                                        art.Article.PVP4 = precio
                                        art.Article.PVP5 = precio
                                        art.Article.Es_Inventariable = True

                                        art.Article.Descripcion_Ticket = field_strings(44)
                                        art.Article.Descripcion_Display = field_strings(44)
                                        art.Article.Descripcion_Cocina = field_strings(44)

                                        ' Nulls in the header are filled before validation, so the
                                        ' validation check sees complete values.
                                        art.RellenaNulosCabecera()

                                        ' An empty string from ListaErroresValidacion means the
                                        ' article is valid; otherwise the text is copied into the
                                        ' report and nothing is saved.
                                        Dim errors As String = art.ListaErroresValidacion()
                                        If errors.Length = 0 Then

                                            ' UPC is cleared on the first row of the coefficients
                                            ' table only after validation passes, just before
                                            ' saving.
                                            CType(art.Lin(3).Rows(0), CapaDatos.DsArticulos.Articulos_CoeficientesRow).UPC = 0

                                            ' A failed save is only appended to the report buffer;
                                            ' it reaches the file at the next flush, at the latest
                                            ' at the end of the method.
                                            If art.Grabar(False, True, True, True) = False Then
                                                If lRapport Then
                                                    sb.AppendFormat("AL INTENTAR GRABAR EL ARTÍCULO {0}, SE HA PRODUCIDO UN ERROR >>> {1}" & vbCrLf, codigo_articulo, arrlinea)
                                                End If
                                            End If
                                        Else
                                            If lRapport Then
                                                sb.AppendFormat("EL ARTÍCULO {0} TIENE LOS SIGUIENTES ERRORES DE VALIDACIÓN: {1} >>> {2}" & vbCrLf,
                                                                codigo_articulo, errors, arrlinea)
                                            End If
                                        End If
                                    Else
                                        If lRapport Then
                                            ' The report line records the full raw file line after
                                            ' ">>>", so rejected entries can be found in the
                                            ' source file.
                                            sb.AppendFormat("EL ARTÍCULO {0} YA EXISTE Y NO SE HA AUTORIZADO SU SOBREESCRITURA >>> {1}" & vbCrLf,
                                                            codigo_articulo, arrlinea)
                                        End If
                                    End If
                                Else
                                    'CREAR NUEVO ARTICULO

                                    If hash_prices.ContainsKey(codigo_articulo) Then
                                        ' The price is checked before Nuevo, so no new article is
                                        ' started for a code that has no price.
                                        precio = hash_prices(codigo_articulo)
                                    Else
                                        If lRapport Then
                                            sb.AppendFormat("PARA EL ARTÍCULO CON CÓDIGO {0} NO SE HA ENCONTRADO SU PRECIO >>> {1}" & vbCrLf, codigo_articulo, arrlinea)
                                            My.Computer.FileSystem.WriteAllText(lFicheroRapport, sb.ToString, False)
                                        End If
                                        Continue For
                                    End If

                                    ' The new article takes the code from field 2 of the file
                                    ' line.
                                    art.Nuevo(codigo_articulo)

                                    'Nos llevamos la familia del Zensalix2
                                    coeff_fam = 0
                                    ' Same family mapping as in the overwrite branch: the first
                                    ' matching row is used, and a code of zero or no match falls
                                    ' back to the default family.
                                    Dim filRows() As Data.DataRow = dt_familias.Select("Familia_ZensalixAlimentacio=" + field_strings(9))
                                    For Each aquestaRow As CapaDatos_Stocks.DsFamilias.FamiliasRow In filRows
                                        coeff_fam = aquestaRow.Codigo
                                        Exit For
                                    Next
                                    If coeff_fam > 0 Then
                                        art.Article.CodFamilia = coeff_fam
                                    Else
                                        art.Article.CodFamilia = lFamArticulos
                                    End If

                                    art.Article.CodSubfamilia = lSubfamArticulos
                                    art.Article.Cod_Depto_Venta = lDeptoArticulos

                                    ' From here the new article receives the same field values as
                                    ' an overwritten one: description, tax codes, five prices,
                                    ' inventory flag and the field 44 descriptions.
                                    lCampoDescripcion = field_strings(3).Trim
                                    If lCampoDescripcion.Length > 40 Then lCampoDescripcion = lCampoDescripcion.Substring(0, 40)
                                    art.Article.Descripcion = lCampoDescripcion
                                    If field_strings(6) = "A" Then cod_iva = codigo4
                                    If field_strings(6) = "M" Then cod_iva = codigo10
                                    If field_strings(6) = "X" Then cod_iva = codigo21
                                    If field_strings(6) = "B" Then cod_iva = codigo0
                                    If field_strings(6) = "E" Then cod_iva = codigo5
                                    art.Article.Cod_IVA_Compra = cod_iva
                                    art.Article.Codigo_IVA_Venta = cod_iva

                                    art.Article.PVP1 = precio
                                    art.Article.PVP2 = precio
                                    art.Article.PVP3 = precio
                                    art.Article.PVP4 = precio
                                    art.Article.PVP5 = precio
                                    art.Article.Es_Inventariable = True

                                    art.Article.Descripcion_Ticket = field_strings(44)
                                    art.Article.Descripcion_Display = field_strings(44)
                                    art.Article.Descripcion_Cocina = field_strings(44)

                                    art.RellenaNulosCabecera()

                                    Dim errors As String = art.ListaErroresValidacion()
                                    If errors.Length = 0 Then
                                        'Eliminar el UPC
                                        CType(art.Lin(3).Rows(0), CapaDatos.DsArticulos.Articulos_CoeficientesRow).UPC = 0
                                        ' As in the overwrite branch, a save failure is reported
                                        ' only in the buffer and the loop goes on to the next
                                        ' line.
                                        If Not art.Grabar(False, True, True, True) Then
                                            If lRapport Then
                                                sb.AppendFormat("AL INTENTAR GRABAR EL ARTÍCULO {0}, SE HA PRODUCIDO UN ERROR >>> {1}" & vbCrLf, codigo_articulo, arrlinea)
                                            End If
                                        End If
                                    Else
                                        If lRapport Then
                                            sb.AppendFormat("EL ARTÍCULO {0} TIENE LOS SIGUIENTES ERRORES DE VALIDACIÓN: {1} >>> {2}" & vbCrLf,
                                                            codigo_articulo, errors, arrlinea)
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            Next
            ' The article file is renamed once all its lines are processed, whatever happened to
            ' individual lines.
            My.Computer.FileSystem.RenameFile(fs_Articulos, "z" & My.Computer.FileSystem.GetName(fs_Articulos))
        Next

        ' Alternate-code files come last, so articles created in the pass above already exist when
        ' the main code is looked up.
        Dim lAlternativos As Collections.ObjectModel.ReadOnlyCollection(Of String) = My.Computer.FileSystem.GetFiles(lRutaArticulos, FileIO.SearchOption.SearchTopLevelOnly, "vrceancto*.*")
        ' With no alternate files, the report is written and the method ends, with the same result
        ' as the final write at the bottom.
        If lAlternativos.Count = 0 Then
            If lRapport Then
                My.Computer.FileSystem.WriteAllText(lFicheroRapport, sb.ToString, False)
            End If

            Exit Sub
        End If

        For Each fs_alternativo In lAlternativos
            '--------------------------------------------
            Try
                ' As with the other passes, an unreadable file is reported and left with its name
                ' for a later run.
                eltxt = CapaUtil.zClsAplicacion.FileSystemVB6.ReadAllTextVB6(fs_alternativo, 1252)
            Catch ex As Exception
                If lRapport Then
                    sb.AppendFormat("EL FICHERO DE CÓDIGOS ALTERNATIVOS: {0} ES DEMASIADO GRANDE O ERRÓNEO Y NO SERÁ PROCESADO." & vbNewLine, fs_alternativo)

                    My.Computer.FileSystem.WriteAllText(lFicheroRapport, sb.ToString, False)
                End If
                Continue For
            End Try
            '---------------------------------------------------------------------------------------------
            arrlineas_altern = Split(eltxt, vbCrLf)
            For contArray_altern = 0 To arrlineas_altern.GetUpperBound(0)
                arrlinea_altern = arrlineas_altern(contArray_altern).Trim
                If arrlinea_altern <> "" Then
                    field_strings = Split(arrlinea_altern, "|")
                    ' A DET line is taken when field 1 is A or M, or when field 3 is S.
                    If field_strings(0) = "DET" AndAlso (field_strings(1) = "A" Or field_strings(1) = "M" Or field_strings(3) = "S") Then
                        ' Field 3 holds the main article code and field 2 the alternate code.
                        codigo_articulo = CDec(field_strings(3))
                        cod_alternativo = CDec(field_strings(2))
                        ' The checks run in order and each failure reports and skips only this
                        ' line: both codes positive, codes different, alternate not already a main
                        ' article, alternate not already a sales or purchase-sales alternate, main
                        ' article existing.
                        If codigo_articulo <= 0 Then
                            If lRapport Then
                                sb.AppendFormat("EL CÓDIGO PRINCIPAL {0} ES INCORRECTO >>> {1}" & vbCrLf, codigo_articulo, arrlinea_altern)
                                My.Computer.FileSystem.WriteAllText(lFicheroRapport, sb.ToString, False)
                            End If
                            Continue For
                        End If

                        If cod_alternativo <= 0 Then
                            If lRapport Then
                                sb.AppendFormat("EL CÓDIGO ALTERNATIVO {0} ES INCORRECTO >>> {1}" & vbCrLf, cod_alternativo, arrlinea_altern)
                                My.Computer.FileSystem.WriteAllText(lFicheroRapport, sb.ToString, False)
                            End If
                            Continue For
                        End If

                        'Que no sea el artículo principal
                        If codigo_articulo = cod_alternativo Then
                            If lRapport Then
                                sb.AppendFormat("EL CÓDIGO PRINCIPAL {0} ES IGUAL AL ALTERNATIVO >>> {1}" & vbCrLf, codigo_articulo, arrlinea_altern)
                                My.Computer.FileSystem.WriteAllText(lFicheroRapport, sb.ToString, False)
                            End If
                            Continue For
                        End If

                        'Que no exista como principal
                        encontrado = art_a.Leer(cod_alternativo)
                        ' Reading the alternate code as an article also loads it into art_a; the
                        ' main code is read again below before any row is added.
                        If encontrado Then
                            If lRapport Then
                                sb.AppendFormat("EL CÓDIGO ALTERNATIVO {0} YA EXISTE COMO CÓDIGO PRINCIPAL >>> {1}" & vbCrLf, cod_alternativo, arrlinea_altern)
                                My.Computer.FileSystem.WriteAllText(lFicheroRapport, sb.ToString, False)
                            End If
                            Continue For
                        End If

                        'Que no exista como alternativo de venta o compra/venta en otro artículo
                        filter_string = "Codigo_Alternativo='" & cod_alternativo & "' AND (Tipo=2 OR Tipo=3)"
                        ' Fills lDtAlternativos with the rows of any article that already carry
                        ' this alternate code with Tipo 2 or 3; the first row that Select returns
                        ' decides the result.
                        zt1.Fill(lDtAlternativos, "*", "Articulos_Alternativos", filter_string, "", False, True, "")
                        dr_a = Nothing
                        For Each dr_a In lDtAlternativos.Select()
                            Exit For
                        Next
                        If dr_a IsNot Nothing Then
                            If lRapport Then
                                sb.AppendFormat("EL CÓDIGO ALTERNATIVO {0} YA EXISTE COMO CÓDIGO ALTERNATIVO DE VENTA O COMPRA-VENTA EN UN ARTÍCULO >>> {1}" & vbCrLf, cod_alternativo, arrlinea_altern)
                            End If
                        Else
                            ' Leer loads the main article into art_a, so the new row is added to
                            ' that article's alternate-code table, Lin(5).
                            encontrado = art_a.Leer(codigo_articulo)
                            If encontrado Then
                                dr_a = CType(art_a.Lin(5).NewRow, CapaDatos.DsArticulos.Articulos_AlternativosRow)
                                dr_a.Codigo = codigo_articulo
                                Dim maxim_numero_linea_altern As Decimal = art_a.Lineas_MaximoValorEntero(5, "Linea") + 1
                                If maxim_numero_linea_altern > 99999 Then
                                    If lRapport Then
                                        sb.AppendFormat("NO ES POSIBLE CREAR MÁS LÍNEAS DE CÓDIGOS ALTERNATIVOS, YA QUE SE EXCEDE DEL MÁXIMO DE 99999 >>> {0}", vbCrLf, arrlinea_altern)
                                    End If
                                    Continue For
                                Else
                                    dr_a.Linea = maxim_numero_linea_altern
                                End If
                                ' The alternate code is stored as text, with supplier 0, one unit
                                ' and Tipo 3, so later lines see it through the Tipo 2-or-3 check
                                ' above.
                                dr_a.Codigo_Alternativo = cod_alternativo.ToString
                                dr_a.Codigo_Proveedor = 0
                                dr_a.Unidades = 1
                                dr_a.Tipo = 3

                                ' The row is added to the loaded article and Grabar saves the
                                ' whole article with it; a save failure only adds a report line.
                                art_a.Lin(5).Rows.Add(dr_a)

                                If art_a.Grabar(False, True, True, True) = False Then
                                    If lRapport Then
                                        sb.AppendFormat("SE HA PRODUCIDO UN ERROR AL GRABAR LA LÍNEA DE CÓDIGOS ALTERNATIVOS >>> {0}" & vbCrLf, arrlinea_altern)
                                    End If
                                End If
                            Else
                                If lRapport Then
                                    sb.AppendFormat("EL ARTÍCULO CON CÓDIGO PRINCIPAL {0} NO EXISTE. IMPOSIBLE CREAR CÓDIGOS ALTERNATIVOS. >>> {1}" & vbCrLf,
                                                    codigo_articulo, arrlinea_altern)
                                End If
                            End If
                        End If

                    End If
                End If
            Next
            ' Renamed after all lines are processed, like the price and article files.
            My.Computer.FileSystem.RenameFile(fs_alternativo, "z" & My.Computer.FileSystem.GetName(fs_alternativo))
        Next

        ' Final flush of the whole report, with the article, price and alternate-code sections
        ' together.
        If lRapport Then
            My.Computer.FileSystem.WriteAllText(lFicheroRapport, sb.ToString, False)
        End If
    End Sub

    '----------------------------------------------------
    Public Shared Sub ImportPurchaseNotes(ByVal params As DsImportaciones.DTZensalix4Row, ByVal idserie As String, ByVal CodigoIva4 As Decimal, ByVal CodigoIva10 As Decimal, ByVal CodigoIva21 As Decimal, ByVal CodigoIva0 As Decimal, ByVal CodigoIva5 As Decimal, ByVal facturab As Boolean)

        'ALBARANES DE COMPRA
        Dim eltxt As String = ""
        ' Builds one purchase note per envfradis file: the default supplier and warehouse and five
        ' tax codes are checked first, then each file's CAB line opens a note, its LIN lines add
        ' rows, and the note is saved only if no file-level error occurred. This method keeps its
        ' report in a string rather than a StringBuilder, rewriting the file whole at each flush.
        Dim lRapport As Boolean = params.Rapport
        Dim lFicheroRapport As String = params.FicheroRapport

        Dim lRutaAlbaC As String = params.RutaAlbaC
        Dim lAlbaCProveedor As Decimal = params.AlbaCProveedor
        Dim lAlbaCAlmacen As Decimal = params.AlbaCAlmacen

        ' A missing purchase-note folder ends the method before anything is written.
        If Not My.Computer.FileSystem.DirectoryExists(lRutaAlbaC) Then Exit Sub
        '---------------------------------------

        Dim zt As New CapaUtil.zTableAdapter
        Dim dt_iva As New CapaDatos.DsIva.IvaDataTable
        Dim filter_string As String
        ' Unlike ImportArticles, both the tax code and the row's Iva value are kept, because each
        ' note line stores both.
        Dim codigo4, iva4 As Decimal
        Dim codigo5, iva5 As Decimal
        Dim codigo10, iva10 As Decimal
        Dim codigo21, iva21 As Decimal
        Dim codigo0, iva0 As Decimal

        Dim encontrado As Boolean
        Dim lContenido As String
        Dim linea As Decimal

        ' Two instances are used: the first holds the note being built and saved, while the second
        ' is only asked for the next free number in the series.
        Dim cab_cfgFacturaC_alba_compra As New PriceUpdater2(True, False)
        Dim cab_cfgFacturaC_alba_compra2 As New PriceUpdater2(False, False)
        ' Used only to read articles for existence, the inventory flag and the description;
        ' nothing is saved through it.
        Dim ArtA As New ArticuloMantenimiento(False, False, False, False, False, False, False, False, False, False, False)

        If lRapport Then
            eltxt += "*ALBARANES DE COMPRA*" & vbCrLf
        End If

        Dim aquesta_row_iva As CapaDatos.DsIva.IvaRow

        'Comprobar Proveedor
        Dim nProveedor As New SupplierReader
        ' Every note is assigned to this supplier, so a missing supplier stops the method before
        ' any file is read.
        encontrado = nProveedor.Leer(New Object() {lAlbaCProveedor})
        If Not encontrado Then
            If lRapport Then
                eltxt += String.Format("EL PROVEEDOR ESPECIFICADO POR DEFECTO: {0} NO EXISTE.", lAlbaCProveedor) & vbCrLf
                My.Computer.FileSystem.WriteAllText(lFicheroRapport, eltxt, False)
            End If
            Exit Sub
        End If

        'Comprobar Almacen
        Dim nAlmacen As New WarehouseLookup
        ' Every note and each of its lines use this warehouse, checked the same way.
        encontrado = nAlmacen.Leer(New Object() {lAlbaCAlmacen})
        If Not encontrado Then
            If lRapport Then
                eltxt += String.Format("EL ALMACÉN ESPECIFICADO POR DEFECTO: {0} NO EXISTE.", lAlbaCAlmacen) & vbCrLf
                My.Computer.FileSystem.WriteAllText(lFicheroRapport, eltxt, False)
            End If
            Exit Sub
        End If

        zt.Fill(dt_iva, "*", "Iva", "", "Codigo", False, True, "")

        ' Here the filter compares Iva with the number unquoted. The rates are checked in the
        ' order 4, 10, 5, 0, 21; any missing one stops the method with the same message.
        filter_string = "Iva=" & CodigoIva4
        aquesta_row_iva = Nothing
        For Each aquesta_row_iva In dt_iva.Select(filter_string)
            Exit For
        Next
        If aquesta_row_iva IsNot Nothing Then
            codigo4 = aquesta_row_iva.Codigo
            iva4 = aquesta_row_iva.Iva
        Else
            If lRapport Then
                eltxt += String.Format("ALGUNO DE LOS IVA'S NECESARIOS NO EXISTE EN LA TABLA DE IVA.") & vbCrLf
                My.Computer.FileSystem.WriteAllText(lFicheroRapport, eltxt, False)
            End If
            Exit Sub
        End If

        filter_string = "Iva=" & CodigoIva10
        aquesta_row_iva = Nothing
        For Each aquesta_row_iva In dt_iva.Select(filter_string)
            Exit For
        Next
        If aquesta_row_iva IsNot Nothing Then
            codigo10 = aquesta_row_iva.Codigo
            iva10 = aquesta_row_iva.Iva
        Else
            If lRapport Then
                eltxt += String.Format("ALGUNO DE LOS IVA'S NECESARIOS NO EXISTE EN LA TABLA DE IVA.") & vbCrLf
                My.Computer.FileSystem.WriteAllText(lFicheroRapport, eltxt, False)
            End If
            Exit Sub
        End If

        filter_string = "Iva=" & CodigoIva5
        aquesta_row_iva = Nothing
        For Each aquesta_row_iva In dt_iva.Select(filter_string)
            Exit For
        Next
        If aquesta_row_iva IsNot Nothing Then
            codigo5 = aquesta_row_iva.Codigo
            iva5 = aquesta_row_iva.Iva
        Else
            If lRapport Then
                eltxt += String.Format("ALGUNO DE LOS IVA'S NECESARIOS NO EXISTE EN LA TABLA DE IVA.") & vbCrLf
                My.Computer.FileSystem.WriteAllText(lFicheroRapport, eltxt, False)
            End If
            Exit Sub
        End If

        filter_string = "Iva=" & CodigoIva0
        aquesta_row_iva = Nothing
        For Each aquesta_row_iva In dt_iva.Select(filter_string)
            Exit For
        Next
        If aquesta_row_iva IsNot Nothing Then
            codigo0 = aquesta_row_iva.Codigo
            iva0 = aquesta_row_iva.Iva
        Else
            If lRapport Then
                eltxt += String.Format("ALGUNO DE LOS IVA'S NECESARIOS NO EXISTE EN LA TABLA DE IVA.") & vbCrLf
                My.Computer.FileSystem.WriteAllText(lFicheroRapport, eltxt, False)
            End If
            Exit Sub
        End If

        filter_string = "Iva=" & CodigoIva21
        aquesta_row_iva = Nothing
        For Each aquesta_row_iva In dt_iva.Select(filter_string)
            Exit For
        Next
        If aquesta_row_iva IsNot Nothing Then
            codigo21 = aquesta_row_iva.Codigo
            iva21 = aquesta_row_iva.Iva
        Else
            If lRapport Then
                eltxt += String.Format("ALGUNO DE LOS IVA'S NECESARIOS NO EXISTE EN LA TABLA DE IVA.") & vbCrLf
                My.Computer.FileSystem.WriteAllText(lFicheroRapport, eltxt, False)
            End If
            Exit Sub
        End If

        ' Field-count thresholds: a CAB line must reach index 4 (at least five fields) and a LIN
        ' line index 15 (at least sixteen fields).
        Dim lArchivos As Collections.ObjectModel.ReadOnlyCollection(Of String) = My.Computer.FileSystem.GetFiles(lRutaAlbaC, FileIO.SearchOption.SearchTopLevelOnly, "envfradis*.*")
        Dim Campo_FechaDocumento As Integer = 4
        Dim Campo_Descripcion As Integer = 15
        For Each recFichero In lArchivos
            ' Reset per file. Once True, the note from this file is not saved, although the file
            ' is still renamed unless the read itself failed.
            Dim ContErroresFichero As Boolean = False
            '--------------------------------------------
            Try
                lContenido = CapaUtil.zClsAplicacion.FileSystemVB6.ReadAllTextVB6(recFichero, 1252)
            Catch ex As Exception
                If lRapport Then
                    eltxt += String.Format("EL FICHERO DE ALBARANES DE COMPRA: {0} ES DEMASIADO GRANDE O ERRÓNEO Y NO SERÁ PROCESADO.", recFichero) & vbCrLf
                    My.Computer.FileSystem.WriteAllText(lFicheroRapport, eltxt, False)
                End If

                ' Continue For skips the rest of the loop, including the rename, so an unreadable
                ' file is matched again on a later run.
                ContErroresFichero = True
                Continue For
            End Try
            '--------------------------------------------
            Dim arrlineas() As String = Split(lContenido, vbCrLf)
            Dim lCodArticulo As Decimal
            Dim lDescripcion As String
            Dim lUnidades As Decimal
            Dim lPrecio As Decimal
            Dim lCodIva As Decimal
            Dim lPorcIva As Decimal
            Dim contArray As Integer
            For contArray = 0 To arrlineas.GetUpperBound(0)
                Dim precArray As String = arrlineas(contArray).Trim
                If precArray <> "" Then
                    Dim beca = Split(precArray, "|")
                    ' Field 0 tags the line as CAB, LIN or CHK; lines with any other tag are
                    ' ignored.
                    Dim lTipoLinea = beca(0)

                    'cabecera primera A
                    If lTipoLinea = "CAB" Then
                        ' A header with fewer than five fields marks the file as failed and stops
                        ' reading it.
                        If beca.GetUpperBound(0) >= Campo_FechaDocumento Then
                            Dim esFechaCorrecta As Date
                            ' The date in field 2 must pass ArticleImporter2.EsFechaValida; the
                            ' converted value becomes both the note date and the delivery date.
                            If Not ArticleImporter2.EsFechaValida(beca(2)) Then
                                'La fecha no es correcta
                                ContErroresFichero = True
                                If lRapport Then
                                    eltxt += String.Format("LA FECHA DEL ALBARÁN DE COMPRA: {0} ES INCORRECTA >>> {1}", beca(2), precArray) & vbCrLf
                                End If
                                Exit For
                            Else
                                'La fecha ES correcta
                                esFechaCorrecta = ArticleImporter2.ConvertirFecha(beca(2))

                                ' Only headers whose field 4 is D are accepted; any other value
                                ' marks the file as failed and stops reading it.
                                If beca(4) <> "D" Then
                                    ContErroresFichero = True
                                    If lRapport Then
                                        eltxt += String.Format("EL ALBARÁN {0} ES DE RECTIFICACIÓN. IMPOSIBLE PROCESARLO. >>> {1}", recFichero, precArray) & vbCrLf
                                    End If
                                    Exit For
                                Else
                                    'Encabezamiento estándar de la ficha
                                    Dim paciencia As Decimal = cab_cfgFacturaC_alba_compra2.SiguienteNumero(idserie, "")
                                    If paciencia = 0 Then
                                        If lRapport Then
                                            eltxt += String.Format("IMPOSIBLE CREAR EL ALBARÁN DE COMPRA {0}: NO ES POSIBLE PUES O SE HA LLEGADO AL LÍMITE O SE SOBREESCRIBIRÍAN ALBARANES >>> {1}", recFichero, precArray) & vbCrLf
                                        End If
                                        ContErroresFichero = True
                                        Exit For
                                    Else
                                        ' The note is started with that number on the first
                                        ' instance, and its header is filled from the defaults
                                        ' rather than the file, apart from the date.
                                        cab_cfgFacturaC_alba_compra.Nuevo(idserie, paciencia)
                                        cab_cfgFacturaC_alba_compra.Cabecera.Cod_Proveedor = lAlbaCProveedor
                                        cab_cfgFacturaC_alba_compra.Cabecera.Fecha_Albaran = esFechaCorrecta
                                        cab_cfgFacturaC_alba_compra.Cabecera.Fecha_Entrega = esFechaCorrecta
                                        cab_cfgFacturaC_alba_compra.Cabecera.Cod_Alba_Proveedor = ""
                                        cab_cfgFacturaC_alba_compra.Cabecera.Cod_Almacen = lAlbaCAlmacen
                                        cab_cfgFacturaC_alba_compra.Cabecera.Tipo_Albaran = 1
                                        cab_cfgFacturaC_alba_compra.Cabecera.IVA_Exento = False
                                        ' Nulls are filled before validation; a header validation
                                        ' error stops the file, so its LIN lines are never read.
                                        cab_cfgFacturaC_alba_compra.RellenaNulosCabecera()
                                        'VALIDAR CABECERA
                                        Dim lErrores = cab_cfgFacturaC_alba_compra.ListaErroresValidacion()
                                        If lErrores <> "" Then
                                            'no validado
                                            If lRapport Then
                                                eltxt += String.Format("EL ALBARÁN DE COMPRA {0} TIENE LOS SIGUIENTES ERRORES DE VALIDACIÓN: {1} >>> {2}", recFichero, lErrores, precArray) & vbCrLf
                                            End If
                                            ContErroresFichero = True
                                            Exit For
                                        End If
                                    End If
                                End If
                            End If
                            ' Reached only after a header passes, so line numbering restarts at
                            ' zero for each accepted header.
                            linea = 0
                        Else
                            If lRapport Then
                                eltxt += String.Format("EL ALBARÁN DE COMPRA {0} TIENE UNA CABECERA CON UN NÚMERO INCORRECTO DE CAMPOS >>> {1}", recFichero, precArray) & vbCrLf
                            End If
                            ContErroresFichero = True
                            Exit For
                        End If

                    End If

                    'LINEAS
                    If lTipoLinea = "LIN" Then
                        ' LIN lines with fewer than sixteen fields are ignored without a report
                        ' entry.
                        If beca.GetUpperBound(0) >= Campo_Descripcion Then
                            'Detectar Código
                            If Not zDecimales.TryParseRenverel(beca(1), lCodArticulo) Then
                                If lRapport Then
                                    eltxt += String.Format("EL CÓDIGO DEL ARTÍCULO {0} NO ES VÁLIDO >>> {1}", beca(1), precArray) & vbCrLf
                                End If
                                Continue For
                            End If
                            If lCodArticulo <= 0 Then
                                If lRapport Then
                                    eltxt += String.Format("EL CÓDIGO DEL ARTÍCULO {0} DEBE SER MAYOR QUE CERO >>> {1}", lCodArticulo, precArray) & vbCrLf
                                End If
                                Continue For
                            End If
                            'comprobar que existe Articulo
                            Dim encontrado_art_alb_compra = ArtA.Leer(lCodArticulo)
                            If Not encontrado_art_alb_compra Then
                                If lRapport Then
                                    eltxt += String.Format("EL ARTÍCULO {0} NO EXISTE EN LA BASE DE DATOS >>> {1}", lCodArticulo, precArray) & vbCrLf
                                End If
                                Continue For
                            End If

                            If ArtA.Article.Es_Inventariable = False Then
                                If lRapport Then
                                    eltxt += String.Format("EL ARTÍCULO {0} NO ES INVENTARIABLE >>> {1}", lCodArticulo, precArray) & vbCrLf
                                End If
                                Continue For
                            End If

                            lDescripcion = ArtA.Article.Descripcion

                            ' Units come from field 8 and the unit price from field 15, both
                            ' parsed with TryParseRenverel; an unparsable value drops the line.
                            If Not zDecimales.TryParseRenverel(beca(8), lUnidades) Then
                                If lRapport Then
                                    eltxt += String.Format("EL CAMPO 'UNIDADES' {0} NO ES CORRECTO >>> {1}", beca(8), precArray) & vbCrLf
                                End If
                                Continue For
                            End If

                            'Detectar precio
                            If Not zDecimales.TryParseRenverel(beca(15), lPrecio) Then
                                If lRapport Then
                                    eltxt += String.Format("EL CAMPO 'IMPORTE UNITARIO' {0} NO ES CORRECTO >>> {1}", beca(15), precArray) & vbCrLf
                                End If
                                Continue For
                            End If

                            'comprobar iva
                            If beca(3) <> "A" AndAlso beca(3) <> "M" AndAlso beca(3) <> "B" AndAlso beca(3) <> "E" AndAlso beca(3) <> "X" Then
                                If lRapport Then
                                    eltxt += String.Format("EL CAMPO DE IVA: {0} ES INCORRECTO O DE TIPO 'D' Y NO SE PROCESARÁ LA LÍNEA >>> {1}", beca(3), precArray) & vbCrLf
                                End If
                                Continue For
                            End If

                            ' Picks the matching tax code and its rate from the rows found at the
                            ' start, with the same letter-to-code mapping as the article import.
                            Select Case beca(3)
                                Case "A" : lCodIva = codigo4 : lPorcIva = iva4
                                Case "M" : lCodIva = codigo10 : lPorcIva = iva10
                                Case "X" : lCodIva = codigo21 : lPorcIva = iva21
                                Case "B" : lCodIva = codigo0 : lPorcIva = iva0
                                Case "E" : lCodIva = codigo5 : lPorcIva = iva5
                            End Select

                            ' The new row is tied to the note through the series and the Codigo
                            ' assigned when the note was started.
                            Dim albenl_albaran_compra = CType(cab_cfgFacturaC_alba_compra.Lin(1).NewRow, DsAlbaranesC.AlbaranesC_LineasRow)
                            albenl_albaran_compra.Serie_Albaran = idserie
                            albenl_albaran_compra.Codigo = cab_cfgFacturaC_alba_compra.Cabecera.Codigo
                            ' Only accepted lines are numbered: a header followed by three valid
                            ' LIN lines and one rejected line gives Linea 1, 2 and 3.
                            linea = linea + 1
                            albenl_albaran_compra.Linea = Convert.ToInt32(linea)
                            albenl_albaran_compra.Cod_Articulo = lCodArticulo
                            albenl_albaran_compra.Descripcion_Articulo = lDescripcion
                            ' The units from the file are passed through FUdsAlmacen before being
                            ' stored; discount and free units are zero and the coefficient is 1.
                            Dim lUdsAlmacenTemporal As Decimal = zDecimales.FUdsAlmacen(lUnidades)
                            albenl_albaran_compra.Uds = lUdsAlmacenTemporal
                            albenl_albaran_compra.Precio = lPrecio
                            albenl_albaran_compra.Dto = 0
                            albenl_albaran_compra.Cod_IVA = lCodIva
                            albenl_albaran_compra.Por_IVA = lPorcIva
                            albenl_albaran_compra.Uds_Regaladas = 0
                            albenl_albaran_compra.Coeficiente = 1
                            albenl_albaran_compra.Indice_Coeficiente = 1
                            albenl_albaran_compra.Cod_Almacen = lAlbaCAlmacen
                            cab_cfgFacturaC_alba_compra.Lin(1).Rows.Add(albenl_albaran_compra)
                        End If


                    End If

                    ' CHK ends reading the file; any lines after it are ignored.
                    If lTipoLinea = "CHK" Then
                        Exit For
                    End If
                End If
            Next

            ' The whole note is validated again with its lines and saved only if no file-level
            ' error was recorded.
            If Not ContErroresFichero Then
                'GRABAR Y VALIDAR ALBARAN DE COMPRA
                Dim lErrores = cab_cfgFacturaC_alba_compra.ListaErroresValidacion()
                If lErrores <> "" Then
                    'no validado
                    If lRapport Then
                        eltxt += String.Format("INTENTANDO CREAR EL ALBARÁN {0} SE HAN PRODUCIDO LOS SIGUIENTES ERRORES DE VALIDACIÓN: {1} >>> {2}", recFichero, lErrores, arrlineas(Math.Min(contArray, arrlineas.GetUpperBound(0)))) & vbCrLf
                    End If
                    ' Continue For here also skips the rename, so a file whose note fails
                    ' validation keeps its name and is matched again on a later run.
                    Continue For
                Else
                    ' A failed save sets the flag, but the file still reaches the rename below.
                    If Not cab_cfgFacturaC_alba_compra.Grabar(False, True, True, True) Then
                        If lRapport Then
                            eltxt += String.Format("INTENTANDO GRABAR EL ALBARÁN {0} SE HAN PRODUCIDO LOS SIGUIENTES ERRORES DE VALIDACIÓN: {1} >>> {2}", recFichero, lErrores, arrlineas(Math.Min(contArray, arrlineas.GetUpperBound(0)))) & vbCrLf
                        End If
                        ContErroresFichero = True
                    End If
                End If
            End If


            ' The rename covers saved notes, failed saves and files refused at the header, so none
            ' of these are read again.
            My.Computer.FileSystem.RenameFile(recFichero, "z" & My.Computer.FileSystem.GetName(recFichero))
        Next

        ' Final write of the full purchase-note report, replacing the file's contents with
        ' everything gathered in this method.
        If lRapport Then
            My.Computer.FileSystem.WriteAllText(lFicheroRapport, eltxt, False)
        End If
    End Sub


End Class
