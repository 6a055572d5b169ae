' Imports a wholesaler's pipe-delimited text files from configured folders into the article tables
' and the purchase delivery notes, logging problems to an optional report file. ImportArticles
' works in three phases. First it gathers prices from price files into a dictionary keyed by
' article code. Then it creates or updates articles from article files, using those prices, a
' family mapping and seven VAT letters resolved to local VAT codes. Finally it attaches
' alternative codes to articles that exist by then. ImportPurchaseDeliveryNotes turns each note
' file into one purchase delivery note with numbered lines. Both methods resolve all seven VAT
' rates before reading any file, keep the report in memory and overwrite the report file with all
' of it, and rename files they finish with by adding a leading z so their search pattern no longer
' finds them.
Partial Public Class ImportRoutines
    ''' <summary>
    ''' The seven rates are compared with the Iva column of the Iva table, and the letters A, M, X,
    ''' B, E, G and H in field 6 of article lines pick among them. The config row supplies the
    ''' folder, the report switch and file, the default family, subfamily and department, and two
    ''' switches: one chooses the price column and the other says whether existing articles are
    ''' overwritten. When the folder does not exist nothing happens, and no report is written
    ''' either.
    ''' </summary>
    Public Shared Sub ImportArticles(ByVal config As CapaDatos.DsImportaciones.DTZensalix5Row, ByVal vatRateA As Decimal, ByVal vatRateM As Decimal, ByVal vatRateX As Decimal, ByVal vatRateB As Decimal, ByVal vatRateE As Decimal, ByVal vatRateG As Decimal, ByVal vatRateH As Decimal)
        Dim vatCode As Decimal
        ' The report is built up here. The whole text is rewritten to reportFile on each early
        ' exit, on most per-line problems and at the end, so the file ends up holding everything
        ' logged so far.
        Dim report As New Text.StringBuilder()
        Dim writeReport As Boolean = config.Rapport
        Dim reportFile As String = config.FicheroRapport
        Dim articlesPath As String = config.RutaArticulos
        Dim defaultFamily As Decimal = config.FamArticulos
        Dim defaultSubfamily As Decimal = config.SubfamArticulos
        Dim defaultDepartment As Decimal = config.DeptoArticulos
        Dim pricesIncludeVat As Boolean = config.PrecioConIVA
        Dim overwriteArticles As Boolean = config.SobreArticulos

        ' Every step of the import sits inside this test. A missing folder means no VAT check, no
        ' file access and no report.
        If My.Computer.FileSystem.DirectoryExists(articlesPath) Then
            Dim vatAdapter As New CapaUtil.zTableAdapter()
            Dim alternativesAdapter As New CapaUtil.zTableAdapter()
            Dim content As String
            Dim line As String
            Dim lines() As String
            Dim priceLines() As String
            Dim fields() As String
            Dim priceFields() As String
            Dim lineIndex As Integer
            Dim articleCode As Decimal
            Dim minFields As Integer
            Dim validationErrors As String
            Dim vatTable As New CapaDatos.DsIva.IvaDataTable()
            Dim vatRow As CapaDatos.DsIva.IvaRow
            Dim filter As String
            Dim vatCodeA, vatCodeM, vatCodeB, vatCodeX, vatCodeE, vatCodeG, vatCodeH As Decimal
            Dim fileName As String
            Dim price As Decimal
            ' One article object is reused for every article line. Each line reloads it with Leer
            ' or restarts it with Nuevo before any field is set, so values from the previous line
            ' are replaced.
            Dim article As New ArticuloMantenimiento(False, False, True, False, False, False, False, False, False, False, False)
            Dim description As String
            Dim alternativeCode As Decimal
            ' This second article object is kept apart from the one above and is used only in the
            ' alternative-code phase, both to probe codes and to add rows to Lin(5).
            Dim mainArticle As New ArticuloMantenimiento(False, False, True, False, True, False, False, False, False, False, False)
            Dim alternativesTable As New CapaDatos.DsArticulos.Articulos_AlternativosDataTable()
            Dim existingAlternative, newAlternative As CapaDatos.DsArticulos.Articulos_AlternativosRow
            Dim nextLine As Decimal
            ' Holds article code to price. It is filled only by the price files of this call and
            ' read by the article phase, so prices from earlier runs are not available here.
            Dim prices As New Dictionary(Of Decimal, Decimal)()
            Dim familiesTable As CapaDatos_Stocks.DsFamilias.FamiliasDataTable
            Dim familyCode As Decimal
            Dim familyNumber As Decimal
            Dim priceFiles, articleFiles, alternativeFiles As ObjectModel.ReadOnlyCollection(Of String)

            If writeReport Then
                report.AppendLine("*ARTÍCULOS Y CÓDIGOS ALTERNATIVOS*")
            End If

            ' The Iva table is loaded once into vatTable. All seven lookups below select from this
            ' in-memory copy.
            vatAdapter.Fill(vatTable, "*", "Iva", "", "Codigo", False, True, "")

            ' Each of the seven blocks keeps the Codigo of the first row whose Iva matches its
            ' rate. Exit For keeps only the first match when several rows share a rate. A missing
            ' rate logs one shared message and leaves the method before any file in the folder is
            ' read or renamed, so the run can simply be repeated once the Iva table holds every
            ' rate.
            filter = "Iva='" & CStr(vatRateA) & "'"
            vatRow = Nothing
            For Each row As DataRow In vatTable.Select(filter)
                vatRow = CType(row, CapaDatos.DsIva.IvaRow)
                Exit For
            Next
            If vatRow IsNot Nothing Then
                vatCodeA = vatRow.Codigo
            Else
                If writeReport Then
                    report.AppendLine("ALGUNO DE LOS IVA'S NECESARIOS NO EXISTE EN LA TABLA DE IVA.")
                    My.Computer.FileSystem.WriteAllText(reportFile, report.ToString(), False)
                End If
                Exit Sub
            End If

            filter = "Iva='" & CStr(vatRateM) & "'"
            vatRow = Nothing
            For Each row As DataRow In vatTable.Select(filter)
                vatRow = CType(row, CapaDatos.DsIva.IvaRow)
                Exit For
            Next
            If vatRow IsNot Nothing Then
                vatCodeM = vatRow.Codigo
            Else
                If writeReport Then
                    report.AppendLine("ALGUNO DE LOS IVA'S NECESARIOS NO EXISTE EN LA TABLA DE IVA.")
                    My.Computer.FileSystem.WriteAllText(reportFile, report.ToString(), False)
                End If
                Exit Sub
            End If

            filter = "Iva='" & CStr(vatRateX) & "'"
            vatRow = Nothing
            For Each row As DataRow In vatTable.Select(filter)
                vatRow = CType(row, CapaDatos.DsIva.IvaRow)
                Exit For
            Next
            If vatRow IsNot Nothing Then
                vatCodeX = vatRow.Codigo
            Else
                If writeReport Then
                    report.AppendLine("ALGUNO DE LOS IVA'S NECESARIOS NO EXISTE EN LA TABLA DE IVA.")
                    My.Computer.FileSystem.WriteAllText(reportFile, report.ToString(), False)
                End If
                Exit Sub
            End If

            filter = "Iva='" & CStr(vatRateB) & "'"
            vatRow = Nothing
            For Each row As DataRow In vatTable.Select(filter)
                vatRow = CType(row, CapaDatos.DsIva.IvaRow)
                Exit For
            Next
            If vatRow IsNot Nothing Then
                vatCodeB = vatRow.Codigo
            Else
                If writeReport Then
                    report.AppendLine("ALGUNO DE LOS IVA'S NECESARIOS NO EXISTE EN LA TABLA DE IVA.")
                    My.Computer.FileSystem.WriteAllText(reportFile, report.ToString(), False)
                End If
                Exit Sub
            End If

            filter = "Iva='" & CStr(vatRateE) & "'"
            vatRow = Nothing
            For Each row As DataRow In vatTable.Select(filter)
                vatRow = CType(row, CapaDatos.DsIva.IvaRow)
                Exit For
            Next
            If vatRow IsNot Nothing Then
                vatCodeE = vatRow.Codigo
            Else
                If writeReport Then
                    report.AppendLine("ALGUNO DE LOS IVA'S NECESARIOS NO EXISTE EN LA TABLA DE IVA.")
                    My.Computer.FileSystem.WriteAllText(reportFile, report.ToString(), False)
                End If
                Exit Sub
            End If

            filter = "Iva='" & CStr(vatRateG) & "'"
            vatRow = Nothing
            For Each row As DataRow In vatTable.Select(filter)
                vatRow = CType(row, CapaDatos.DsIva.IvaRow)
                Exit For
            Next
            If vatRow IsNot Nothing Then
                vatCodeG = vatRow.Codigo
            Else
                If writeReport Then
                    report.AppendLine("ALGUNO DE LOS IVA'S NECESARIOS NO EXISTE EN LA TABLA DE IVA.")
                    My.Computer.FileSystem.WriteAllText(reportFile, report.ToString(), False)
                End If
                Exit Sub
            End If

            filter = "Iva=" & CapaUtil.zSQL.Numero(vatRateH)
            vatRow = Nothing
            For Each row As DataRow In vatTable.Select(filter)
                vatRow = CType(row, CapaDatos.DsIva.IvaRow)
                Exit For
            Next
            If vatRow IsNot Nothing Then
                vatCodeH = vatRow.Codigo
            Else
                If writeReport Then
                    report.AppendLine("ALGUNO DE LOS IVA'S NECESARIOS NO EXISTE EN LA TABLA DE IVA.")
                    My.Computer.FileSystem.WriteAllText(reportFile, report.ToString(), False)
                End If
                Exit Sub
            End If

            ' The three defaults are checked in order: family, subfamily, department. Each must be
            ' above zero and be found by its lookup's Leer. The first failure is logged. Because
            ' the import itself sits in the final Else, nothing further happens and no Exit Sub is
            ' needed.
            If defaultFamily <= 0 Then
                If writeReport Then
                    report.AppendLine("LA FAMILIA POR DEFECTO ES 0. IMPOSIBLE REALIZAR LA IMPORTACIÓN.")
                    My.Computer.FileSystem.WriteAllText(reportFile, report.ToString(), False)
                End If
            ElseIf Not (New FamilyLookup()).Leer(New Object() {defaultFamily}) Then
                If writeReport Then
                    report.AppendFormat("LA FAMILIA ESPECIFICADA: {0} NO EXISTE. IMPOSIBLE REALIZAR LA IMPORTACIÓN." & vbCrLf, defaultFamily)
                    My.Computer.FileSystem.WriteAllText(reportFile, report.ToString(), False)
                End If
            ElseIf defaultSubfamily <= 0 Then
                If writeReport Then
                    report.AppendLine("LA SUBFAMILIA POR DEFECTO ES 0. IMPOSIBLE REALIZAR LA IMPORTACIÓN.")
                    My.Computer.FileSystem.WriteAllText(reportFile, report.ToString(), False)
                End If
            ElseIf Not (New SubfamilyLookup()).Leer(New Object() {defaultSubfamily}) Then
                If writeReport Then
                    report.AppendFormat("LA SUBFAMILIA ESPECIFICADA: {0} NO EXISTE. IMPOSIBLE REALIZAR LA IMPORTACIÓN." & vbCrLf, defaultSubfamily)
                    My.Computer.FileSystem.WriteAllText(reportFile, report.ToString(), False)
                End If
            ElseIf defaultDepartment <= 0 Then
                If writeReport Then
                    report.AppendLine("EL DEPARTAMENTO POR DEFECTO ES 0. IMPOSIBLE REALIZAR LA IMPORTACIÓN.")
                    My.Computer.FileSystem.WriteAllText(reportFile, report.ToString(), False)
                End If
            ElseIf Not (New DepartmentLookup(False, False)).Leer(New Object() {defaultDepartment}) Then
                If writeReport Then
                    report.AppendFormat("EL DEPARTAMENTO ESPECIFICADO: {0} NO EXISTE. IMPOSIBLE REALIZAR LA IMPORTACIÓN." & vbCrLf, defaultDepartment)
                    My.Computer.FileSystem.WriteAllText(reportFile, report.ToString(), False)
                End If
            Else
                familiesTable = New CapaDatos_Stocks.DsFamilias.FamiliasDataTable()
                Dim familiesAdapter As New CapaUtil.zTableAdapter()
                familyCode = 0
                ' Loaded once for the whole run. It maps the wholesaler's family in
                ' Familia_ZensalixAlimentacio to the local family Codigo.
                familiesAdapter.FillMasivo(familiesTable, "Codigo,Familia_ZensalixAlimentacio", "Familias", "", "Codigo", True, True, "")

                ' Prices come first because the article phase reads them only from the dictionary:
                ' an article is priced only if a price file found in this same call listed it.
                ' Only files whose names start with vrcprccto, at the top level of the folder, are
                ' matched.
                priceFiles = My.Computer.FileSystem.GetFiles(articlesPath, FileIO.SearchOption.SearchTopLevelOnly, "vrcprccto*.*")
                For Each fileName In priceFiles
                    Try
                        ' A file that cannot be read is logged and skipped without being renamed,
                        ' so the next run finds it again.
                        content = CapaUtil.zClsAplicacion.FileSystemVB6.ReadAllTextVB6(fileName, 1252)
                    Catch ex As Exception
                        If writeReport Then
                            report.AppendFormat("EL FICHERO DE PRECIOS: {0} ES DEMASIADO GRANDE O ERRÓNEO Y NO SERÁ PROCESADO." & vbCrLf, fileName)
                            My.Computer.FileSystem.WriteAllText(reportFile, report.ToString(), False)
                        End If
                        Continue For
                    End Try
                    ' Lines are split on CR LF. Each one is trimmed and blank ones are ignored,
                    ' which also absorbs the empty element after a final CR LF.
                    priceLines = Split(content, vbCrLf)
                    For lineIndex = 0 To priceLines.GetUpperBound(0)
                        line = priceLines(lineIndex).Trim()
                        If line <> "" Then
                            priceFields = Split(line, "|")
                            ' A price record needs DET in field 0 and at least five fields (upper
                            ' bound 4). For example, DET|1234|x|p1|p2 gives code 1234 with price
                            ' p1, or p2 when pricesIncludeVat is set. Other records are skipped
                            ' without a report entry.
                            If priceFields.GetUpperBound(0) >= 4 AndAlso priceFields(0) = "DET" Then
                                ' Field 1 must be numeric: CDec throws on anything else, and no
                                ' handler in this method covers it.
                                articleCode = CDec(priceFields(1))
                                If Not pricesIncludeVat Then
                                    price = CapaUtil.zDecimales.CDecRenverel(priceFields(3), 0)
                                Else
                                    price = CapaUtil.zDecimales.CDecRenverel(priceFields(4), 0)
                                End If
                                ' A code listed again, in the same file or a later one, replaces
                                ' the earlier price, so the last occurrence read wins.
                                If prices.ContainsKey(articleCode) Then
                                    prices(articleCode) = price
                                Else
                                    prices.Add(articleCode, price)
                                End If
                            End If
                        End If
                    Next
                    ' Renaming to z plus the name, for example vrcprccto01.txt to
                    ' zvrcprccto01.txt, keeps the file in the same folder but makes it fail the
                    ' vrcprccto* pattern on later runs.
                    My.Computer.FileSystem.RenameFile(fileName, "z" & My.Computer.FileSystem.GetName(fileName))
                Next

                articleFiles = My.Computer.FileSystem.GetFiles(articlesPath, FileIO.SearchOption.SearchTopLevelOnly, "vrcrefcto*.*")
                ' An upper bound of at least 44 means 45 fields or more, because field 44, the
                ' short description, is the last one read.
                minFields = 44
                For Each fileName In articleFiles
                    Try
                        content = CapaUtil.zClsAplicacion.FileSystemVB6.ReadAllTextVB6(fileName, 1252)
                    Catch ex As Exception
                        If writeReport Then
                            report.AppendFormat("EL FICHERO DE ARTÍCULOS: {0} ES DEMASIADO GRANDE O ERRÓNEO Y NO SERÁ PROCESADO." & vbCrLf, fileName)
                            My.Computer.FileSystem.WriteAllText(reportFile, report.ToString(), False)
                        End If
                        Continue For
                    End Try
                    lines = Split(content, vbCrLf)
                    For lineIndex = 0 To lines.GetUpperBound(0)
                        line = lines(lineIndex).Trim()
                        If line <> "" Then
                            fields = Split(line, "|")
                            ' Only DET records whose field 1 is A or M and whose field 4 is A are
                            ' imported. Anything else, including lines that are too short, is
                            ' passed over without a report entry.
                            If fields.GetUpperBound(0) >= minFields AndAlso fields(0) = "DET" AndAlso (fields(1) = "A" Or fields(1) = "M") AndAlso fields(4) = "A" Then
                                ' Field 6 must be one of the seven VAT letters resolved above. Any
                                ' other value is logged with the whole line, and the line is
                                ' skipped.
                                If fields(6) <> "B" And fields(6) <> "M" And fields(6) <> "A" And fields(6) <> "E" And fields(6) <> "X" And fields(6) <> "G" And fields(6) <> "H" Then
                                    If writeReport Then
                                        report.AppendFormat("IVA INCORRECTO: {0}" & vbCrLf, line)
                                        My.Computer.FileSystem.WriteAllText(reportFile, report.ToString(), False)
                                    End If
                                Else
                                    ' Field 2 is the article code, and it must be numeric for
                                    ' CDec.
                                    articleCode = CDec(fields(2))
                                    ' Field 44 is trimmed once here. The result serves as the
                                    ' ticket, display and kitchen description in both branches
                                    ' below.
                                    fields(44) = fields(44).Trim()
                                    ' Leer decides between updating an existing article and
                                    ' creating a new one. On success it loads the stored article,
                                    ' so the update branch starts from the values already saved.
                                    If article.Leer(New Object() {articleCode}) Then
                                        ' Without permission to overwrite, an existing article is
                                        ' logged and left unchanged.
                                        If overwriteArticles Then
                                            ' familyCode is reset for each line so that a match
                                            ' from an earlier line cannot carry over.
                                            familyCode = 0
                                            ' Field 9 is the wholesaler's family number. The first
                                            ' local family whose Familia_ZensalixAlimentacio
                                            ' equals it supplies CodFamilia. If the field does not
                                            ' parse or no family matches, familyCode stays 0 and
                                            ' the default family is used. Example: field 9 holding
                                            ' 12 and a local row with Codigo 5 and
                                            ' Familia_ZensalixAlimentacio 12 give CodFamilia 5.
                                            If CapaUtil.zDecimales.TryParseRenverel(fields(9), familyNumber) Then
                                                For Each row As DataRow In familiesTable.Select("Familia_ZensalixAlimentacio=" & CapaUtil.zSQL.Numero(familyNumber))
                                                    familyCode = CType(row, CapaDatos_Stocks.DsFamilias.FamiliasRow).Codigo
                                                    Exit For
                                                Next
                                            End If
                                            If familyCode > 0 Then
                                                article.Article.CodFamilia = familyCode
                                            Else
                                                article.Article.CodFamilia = defaultFamily
                                            End If
                                            ' Subfamily and sales department come from the
                                            ' defaults in both branches; only the family is mapped
                                            ' from the file.
                                            article.Article.CodSubfamilia = defaultSubfamily
                                            article.Article.Cod_Depto_Venta = defaultDepartment
                                            ' The description is field 3 trimmed and cut to its
                                            ' first 40 characters. A 45-character text keeps
                                            ' characters 1 to 40.
                                            description = fields(3).Trim()
                                            If description.Length > 40 Then
                                                description = description.Substring(0, 40)
                                            End If
                                            article.Article.Descripcion = description
                                            ' The seven If tests cannot overlap, because field 6
                                            ' holds a single value already checked to be one of
                                            ' these letters. The chosen code becomes both the
                                            ' purchase and the sales VAT code.
                                            If fields(6) = "A" Then
                                                vatCode = vatCodeA
                                            End If
                                            If fields(6) = "M" Then
                                                vatCode = vatCodeM
                                            End If
                                            If fields(6) = "X" Then
                                                vatCode = vatCodeX
                                            End If
                                            If fields(6) = "B" Then
                                                vatCode = vatCodeB
                                            End If
                                            If fields(6) = "E" Then
                                                vatCode = vatCodeE
                                            End If
                                            If fields(6) = "G" Then
                                                vatCode = vatCodeG
                                            End If
                                            If fields(6) = "H" Then
                                                vatCode = vatCodeH
                                            End If
                                            article.Article.Cod_IVA_Compra = vatCode
                                            article.Article.Codigo_IVA_Venta = vatCode
                                            ' An existing article without a price in the
                                            ' dictionary is logged and skipped. Continue For moves
                                            ' to the next line of the file before any change is
                                            ' saved.
                                            If prices.ContainsKey(articleCode) Then
                                                price = prices(articleCode)
                                            Else
                                                If writeReport Then
                                                    report.AppendFormat("PARA EL ARTÍCULO CON CÓDIGO {0} NO SE HA ENCONTRADO SU PRECIO >>> {1}" & vbCrLf, articleCode, line)
                                                    My.Computer.FileSystem.WriteAllText(reportFile, report.ToString(), False)
                                                End If
                                                Continue For
                                            End If
                                            ' The single imported price fills all five PVP slots.
                                            article.Article.PVP1 = price
                                            article.Article.PVP2 = price
                                            article.Article.PVP3 = price
                                            article.Article.PVP4 = price
                                            article.Article.PVP5 = price
                                            ' Imported articles are flagged as inventory items,
                                            ' which ImportPurchaseDeliveryNotes requires of the
                                            ' article on every note line.
                                            article.Article.Es_Inventariable = True
                                            article.Article.Descripcion_Ticket = fields(44)
                                            article.Article.Descripcion_Display = fields(44)
                                            article.Article.Descripcion_Cocina = fields(44)
                                            ' Nulls in the header are filled before validation, so
                                            ' ListaErroresValidacion sees the completed record.
                                            article.RellenaNulosCabecera()
                                            validationErrors = article.ListaErroresValidacion()
                                            ' An empty error text means the article may be saved.
                                            ' Otherwise the messages are logged together with the
                                            ' line, and nothing is saved.
                                            If validationErrors.Length = 0 Then
                                                ' UPC on the first row of Lin(3) is set to 0 just
                                                ' before saving. Rows(0) needs that table to hold a
                                                ' row at this point.
                                                CType(article.Lin(3).Rows(0), CapaDatos.DsArticulos.Articulos_CoeficientesRow).UPC = 0
                                                ' A failed Grabar is only appended to the report.
                                                ' The text reaches the file at the next write, at
                                                ' the latest at the end of the method.
                                                If Not article.Grabar(False, True, True, True) Then
                                                    If writeReport Then
                                                        report.AppendFormat("AL INTENTAR GRABAR EL ARTÍCULO {0}, SE HA PRODUCIDO UN ERROR >>> {1}" & vbCrLf, articleCode, line)
                                                    End If
                                                End If
                                            ElseIf writeReport Then
                                                report.AppendFormat("EL ARTÍCULO {0} TIENE LOS SIGUIENTES ERRORES DE VALIDACIÓN: {1} >>> {2}" & vbCrLf, articleCode, validationErrors, line)
                                            End If
                                        ElseIf writeReport Then
                                            report.AppendFormat("EL ARTÍCULO {0} YA EXISTE Y NO SE HA AUTORIZADO SU SOBREESCRITURA >>> {1}" & vbCrLf, articleCode, line)
                                        End If
                                    Else
                                        ' For a new article the price is checked before Nuevo, so
                                        ' a line without a price never starts a new record.
                                        If prices.ContainsKey(articleCode) Then
                                            price = prices(articleCode)
                                        Else
                                            If writeReport Then
                                                report.AppendFormat("PARA EL ARTÍCULO CON CÓDIGO {0} NO SE HA ENCONTRADO SU PRECIO >>> {1}" & vbCrLf, articleCode, line)
                                                My.Computer.FileSystem.WriteAllText(reportFile, report.ToString(), False)
                                            End If
                                            Continue For
                                        End If
                                        ' Nuevo starts a blank article keyed by the code from
                                        ' field 2. The rest of this branch sets the same fields,
                                        ' in the same way, as the update branch.
                                        article.Nuevo(New Object() {articleCode})
                                        familyCode = 0
                                        If CapaUtil.zDecimales.TryParseRenverel(fields(9), familyNumber) Then
                                            For Each row As DataRow In familiesTable.Select("Familia_ZensalixAlimentacio=" & CapaUtil.zSQL.Numero(familyNumber))
                                                familyCode = CType(row, CapaDatos_Stocks.DsFamilias.FamiliasRow).Codigo
                                                Exit For
                                            Next
                                        End If
                                        If familyCode > 0 Then
                                            article.Article.CodFamilia = familyCode
                                        Else
                                            article.Article.CodFamilia = defaultFamily
                                        End If
                                        article.Article.CodSubfamilia = defaultSubfamily
                                        article.Article.Cod_Depto_Venta = defaultDepartment
                                        description = fields(3).Trim()
                                        If description.Length > 40 Then
                                            description = description.Substring(0, 40)
                                        End If
                                        article.Article.Descripcion = description
                                        If fields(6) = "A" Then
                                            vatCode = vatCodeA
                                        End If
                                        If fields(6) = "M" Then
                                            vatCode = vatCodeM
                                        End If
                                        If fields(6) = "X" Then
                                            vatCode = vatCodeX
                                        End If
                                        If fields(6) = "B" Then
                                            vatCode = vatCodeB
                                        End If
                                        If fields(6) = "E" Then
                                            vatCode = vatCodeE
                                        End If
                                        If fields(6) = "G" Then
                                            vatCode = vatCodeG
                                        End If
                                        If fields(6) = "H" Then
                                            vatCode = vatCodeH
                                        End If
                                        article.Article.Cod_IVA_Compra = vatCode
                                        article.Article.Codigo_IVA_Venta = vatCode
                                        article.Article.PVP1 = price
                                        article.Article.PVP2 = price
                                        article.Article.PVP3 = price
                                        article.Article.PVP4 = price
                                        article.Article.PVP5 = price
                                        article.Article.Es_Inventariable = True
                                        article.Article.Descripcion_Ticket = fields(44)
                                        article.Article.Descripcion_Display = fields(44)
                                        article.Article.Descripcion_Cocina = fields(44)
                                        ' The same order holds here: fill nulls, validate, set UPC
                                        ' on the coefficients row, then save.
                                        article.RellenaNulosCabecera()
                                        validationErrors = article.ListaErroresValidacion()
                                        If validationErrors.Length = 0 Then
                                            CType(article.Lin(3).Rows(0), CapaDatos.DsArticulos.Articulos_CoeficientesRow).UPC = 0
                                            If Not article.Grabar(False, True, True, True) Then
                                                If writeReport Then
                                                    report.AppendFormat("AL INTENTAR GRABAR EL ARTÍCULO {0}, SE HA PRODUCIDO UN ERROR >>> {1}" & vbCrLf, articleCode, line)
                                                End If
                                            End If
                                        ElseIf writeReport Then
                                            report.AppendFormat("EL ARTÍCULO {0} TIENE LOS SIGUIENTES ERRORES DE VALIDACIÓN: {1} >>> {2}" & vbCrLf, articleCode, validationErrors, line)
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    Next
                    ' Article files are renamed even when some of their lines were rejected.
                    ' Rejected lines are therefore not retried unless the file is restored.
                    My.Computer.FileSystem.RenameFile(fileName, "z" & My.Computer.FileSystem.GetName(fileName))
                Next

                ' Alternative codes run last so they can attach to articles created by the article
                ' phase of this same call.
                alternativeFiles = My.Computer.FileSystem.GetFiles(articlesPath, FileIO.SearchOption.SearchTopLevelOnly, "vrceancto*.*")
                ' With no alternatives file, the report is written here. Otherwise it is written
                ' after the loop below, so either path writes it once at the end.
                If alternativeFiles.Count = 0 Then
                    If writeReport Then
                        My.Computer.FileSystem.WriteAllText(reportFile, report.ToString(), False)
                    End If
                Else
                    For Each fileName In alternativeFiles
                        Try
                            content = CapaUtil.zClsAplicacion.FileSystemVB6.ReadAllTextVB6(fileName, 1252)
                        Catch ex As Exception
                            If writeReport Then
                                report.AppendFormat("EL FICHERO DE CÓDIGOS ALTERNATIVOS: {0} ES DEMASIADO GRANDE O ERRÓNEO Y NO SERÁ PROCESADO." & vbCrLf, fileName)
                                My.Computer.FileSystem.WriteAllText(reportFile, report.ToString(), False)
                            End If
                            Continue For
                        End Try
                        lines = Split(content, vbCrLf)
                        For lineIndex = 0 To lines.GetUpperBound(0)
                            line = lines(lineIndex).Trim()
                            If line <> "" Then
                                fields = Split(line, "|")
                                ' An alternative record needs at least four fields, DET in field 0
                                ' and A, M or S in field 1. Field 3 is the main article code and
                                ' field 2 the alternative code, which is the reverse of their
                                ' order in the line.
                                If fields.GetUpperBound(0) >= 3 AndAlso fields(0) = "DET" AndAlso (fields(1) = "A" Or fields(1) = "M" Or fields(1) = "S") Then
                                    articleCode = CDec(fields(3))
                                    alternativeCode = CDec(fields(2))
                                    ' The checks run in order, and the first one that fails is
                                    ' logged. Both codes must be above zero, they must differ, and
                                    ' the alternative must not already be an article's main code.
                                    ' Example: DET|A|1234|1234 fails as equal codes.
                                    If articleCode <= 0 Then
                                        If writeReport Then
                                            report.AppendFormat("EL CÓDIGO PRINCIPAL {0} ES INCORRECTO >>> {1}" & vbCrLf, articleCode, line)
                                            My.Computer.FileSystem.WriteAllText(reportFile, report.ToString(), False)
                                        End If
                                    ElseIf alternativeCode <= 0 Then
                                        If writeReport Then
                                            report.AppendFormat("EL CÓDIGO ALTERNATIVO {0} ES INCORRECTO >>> {1}" & vbCrLf, alternativeCode, line)
                                            My.Computer.FileSystem.WriteAllText(reportFile, report.ToString(), False)
                                        End If
                                    ElseIf articleCode = alternativeCode Then
                                        If writeReport Then
                                            report.AppendFormat("EL CÓDIGO PRINCIPAL {0} ES IGUAL AL ALTERNATIVO >>> {1}" & vbCrLf, articleCode, line)
                                            My.Computer.FileSystem.WriteAllText(reportFile, report.ToString(), False)
                                        End If
                                    ElseIf mainArticle.Leer(New Object() {alternativeCode}) Then
                                        If writeReport Then
                                            report.AppendFormat("EL CÓDIGO ALTERNATIVO {0} YA EXISTE COMO CÓDIGO PRINCIPAL >>> {1}" & vbCrLf, alternativeCode, line)
                                            My.Computer.FileSystem.WriteAllText(reportFile, report.ToString(), False)
                                        End If
                                    Else
                                        ' The alternative code is compared as text, which matches
                                        ' how it is stored in Codigo_Alternativo below. Any
                                        ' existing row of Tipo 2 or 3 with this code blocks the
                                        ' new one.
                                        filter = "Codigo_Alternativo='" & CStr(alternativeCode) & "' AND (Tipo=2 OR Tipo=3)"
                                        alternativesAdapter.Fill(alternativesTable, "*", "Articulos_Alternativos", filter, "", False, True, "")
                                        existingAlternative = Nothing
                                        ' Select() with no filter returns the table's rows. The
                                        ' first one, if any, counts as the existing alternative.
                                        For Each row As DataRow In alternativesTable.Select()
                                            existingAlternative = CType(row, CapaDatos.DsArticulos.Articulos_AlternativosRow)
                                            Exit For
                                        Next
                                        If existingAlternative IsNot Nothing Then
                                            If writeReport Then
                                                report.AppendFormat("EL CÓDIGO ALTERNATIVO {0} YA EXISTE COMO CÓDIGO ALTERNATIVO DE VENTA O COMPRA-VENTA EN UN ARTÍCULO >>> {1}" & vbCrLf, alternativeCode, line)
                                            End If
                                        ElseIf mainArticle.Leer(New Object() {articleCode}) Then
                                            newAlternative = CType(mainArticle.Lin(5).NewRow(), CapaDatos.DsArticulos.Articulos_AlternativosRow)
                                            newAlternative.Codigo = articleCode
                                            nextLine = mainArticle.Lineas_MaximoValorEntero(5, "Linea") + 1
                                            If nextLine > 99999 Then
                                                If writeReport Then
                                                    report.AppendFormat("NO ES POSIBLE CREAR MÁS LÍNEAS DE CÓDIGOS ALTERNATIVOS, YA QUE SE EXCEDE DEL MÁXIMO DE 99999 >>> {0}" & vbCrLf, line)
                                                End If
                                            Else
                                                ' New rows are stored with supplier 0, one unit and
                                                ' Tipo 3. Tipo 3 is one of the values the duplicate
                                                ' check above looks for, so importing the same
                                                ' alternative code again is rejected.
                                                newAlternative.Linea = nextLine
                                                newAlternative.Codigo_Alternativo = alternativeCode.ToString()
                                                newAlternative.Codigo_Proveedor = 0
                                                newAlternative.Unidades = 1
                                                newAlternative.Tipo = 3
                                                mainArticle.Lin(5).Rows.Add(newAlternative)
                                                ' The whole main article is saved with the new row.
                                                ' A failure is only appended to the report.
                                                If Not mainArticle.Grabar(False, True, True, True) Then
                                                    If writeReport Then
                                                        report.AppendFormat("SE HA PRODUCIDO UN ERROR AL GRABAR LA LÍNEA DE CÓDIGOS ALTERNATIVOS >>> {0}" & vbCrLf, line)
                                                    End If
                                                End If
                                            End If
                                        ElseIf writeReport Then
                                            report.AppendFormat("EL ARTÍCULO CON CÓDIGO PRINCIPAL {0} NO EXISTE. IMPOSIBLE CREAR CÓDIGOS ALTERNATIVOS. >>> {1}" & vbCrLf, articleCode, line)
                                        End If
                                    End If
                                End If
                            End If
                        Next
                        ' The alternatives file is renamed after all its lines, whatever the
                        ' outcome of each line.
                        My.Computer.FileSystem.RenameFile(fileName, "z" & My.Computer.FileSystem.GetName(fileName))
                    Next
                    If writeReport Then
                        My.Computer.FileSystem.WriteAllText(reportFile, report.ToString(), False)
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' series names the note series, used both to take the next number and on every line. The seven
    ''' rates play the same role as in ImportArticles, but each also yields its percentage for the
    ''' lines. The config row supplies the folder, the default supplier and warehouse, the report
    ''' switch and the report file.
    ''' </summary>
    Public Shared Sub ImportPurchaseDeliveryNotes(ByVal config As CapaDatos.DsImportaciones.DTZensalix5Row, ByVal series As String, ByVal vatRateA As Decimal, ByVal vatRateM As Decimal, ByVal vatRateX As Decimal, ByVal vatRateB As Decimal, ByVal vatRateE As Decimal, ByVal vatRateG As Decimal, ByVal vatRateH As Decimal, ByVal reserved As Boolean)
        Dim articleCode, vatPercent, vatCode, lineNumber, quantity, unitPrice As Decimal
        Dim writeReport As Boolean
        Dim reportFile, deliveryNotesPath As String
        Dim defaultWarehouse, defaultSupplier As Decimal
        ' Here the report is a plain String. It is extended with &= and written whole to
        ' reportFile.
        Dim report As String = ""
        writeReport = config.Rapport
        reportFile = config.FicheroRapport
        deliveryNotesPath = config.RutaAlbaC
        defaultSupplier = config.AlbaCProveedor
        defaultWarehouse = config.AlbaCAlmacen

        If My.Computer.FileSystem.DirectoryExists(deliveryNotesPath) Then
            Dim content, line As String
            Dim lines(), fields() As String
            Dim lineIndex As Integer
            Dim noteNumber As Decimal
            Dim minHeaderFields, minLineFields As Integer
            Dim validationErrors, fileName As String
            Dim vatAdapter As New CapaUtil.zTableAdapter()
            Dim vatTable As New CapaDatos.DsIva.IvaDataTable()
            Dim vatRow As CapaDatos.DsIva.IvaRow
            Dim noteDate As Date
            ' deliveryNote holds the note being built from the current file. numberingNote,
            ' created with different flags, is used only to obtain the next number in the series.
            Dim deliveryNote As New PriceUpdater2(True, False)
            Dim numberingNote As New PriceUpdater2(False, False)
            ' This article object only reads articles, to check that each line's article exists
            ' and is an inventory item.
            Dim article As New ArticuloMantenimiento(False, False, False, False, False, False, False, False, False, False, False)

            If writeReport Then
                report &= "*ALBARANES DE COMPRA*" & vbCrLf
            End If

            ' The default supplier and warehouse must both exist. If either is missing, the
            ' failure is logged; the rest of the work sits in the Else, so nothing is imported.
            If Not (New SupplierReader()).Leer(New Object() {defaultSupplier}) Then
                If writeReport Then
                    report &= String.Format("EL PROVEEDOR ESPECIFICADO POR DEFECTO: {0} NO EXISTE.", defaultSupplier) & vbCrLf
                    My.Computer.FileSystem.WriteAllText(reportFile, report, False)
                End If
            ElseIf Not (New WarehouseLookup()).Leer(New Object() {defaultWarehouse}) Then
                If writeReport Then
                    report &= String.Format("EL ALMACÉN ESPECIFICADO POR DEFECTO: {0} NO EXISTE.", defaultWarehouse) & vbCrLf
                    My.Computer.FileSystem.WriteAllText(reportFile, report, False)
                End If
            Else
                vatAdapter.Fill(vatTable, "*", "Iva", "", "Codigo", False, True, "")
                Dim description As String
                Dim noteLine As CapaDatos_Stocks.DsAlbaranesC.AlbaranesC_LineasRow
                Dim units As Decimal
                Dim hasErrors As Boolean
                ' Each rate resolves to the first matching Iva row, which gives both its Codigo
                ' and its Iva percentage. The lookups here run in the order A, M, E, B, X, G, H,
                ' and any missing rate ends the method before the folder is scanned.
                Dim filter As String = "Iva=" & CapaUtil.zSQL.Numero(vatRateA)
                vatRow = Nothing
                Dim vatCodeA, vatCodeM, vatCodeB, vatCodeE, vatCodeX, vatCodeG, vatCodeH As Decimal
                Dim vatPercentA, vatPercentM, vatPercentB, vatPercentE, vatPercentX, vatPercentG, vatPercentH As Decimal
                Dim recordType As String
                Dim files As ObjectModel.ReadOnlyCollection(Of String)

                For Each row As DataRow In vatTable.Select(filter)
                    vatRow = CType(row, CapaDatos.DsIva.IvaRow)
                    Exit For
                Next
                If vatRow IsNot Nothing Then
                    vatCodeA = vatRow.Codigo
                    vatPercentA = vatRow.Iva
                Else
                    If writeReport Then
                        report &= String.Format("ALGUNO DE LOS IVA'S NECESARIOS NO EXISTE EN LA TABLA DE IVA.") & vbCrLf
                        My.Computer.FileSystem.WriteAllText(reportFile, report, False)
                    End If
                    Exit Sub
                End If

                filter = "Iva=" & CapaUtil.zSQL.Numero(vatRateM)
                vatRow = Nothing
                For Each row As DataRow In vatTable.Select(filter)
                    vatRow = CType(row, CapaDatos.DsIva.IvaRow)
                    Exit For
                Next
                If vatRow IsNot Nothing Then
                    vatCodeM = vatRow.Codigo
                    vatPercentM = vatRow.Iva
                Else
                    If writeReport Then
                        report &= String.Format("ALGUNO DE LOS IVA'S NECESARIOS NO EXISTE EN LA TABLA DE IVA.") & vbCrLf
                        My.Computer.FileSystem.WriteAllText(reportFile, report, False)
                    End If
                    Exit Sub
                End If

                filter = "Iva=" & CapaUtil.zSQL.Numero(vatRateE)
                vatRow = Nothing
                For Each row As DataRow In vatTable.Select(filter)
                    vatRow = CType(row, CapaDatos.DsIva.IvaRow)
                    Exit For
                Next
                If vatRow IsNot Nothing Then
                    vatCodeE = vatRow.Codigo
                    vatPercentE = vatRow.Iva
                Else
                    If writeReport Then
                        report &= String.Format("ALGUNO DE LOS IVA'S NECESARIOS NO EXISTE EN LA TABLA DE IVA.") & vbCrLf
                        My.Computer.FileSystem.WriteAllText(reportFile, report, False)
                    End If
                    Exit Sub
                End If

                filter = "Iva=" & CapaUtil.zSQL.Numero(vatRateB)
                vatRow = Nothing
                For Each row As DataRow In vatTable.Select(filter)
                    vatRow = CType(row, CapaDatos.DsIva.IvaRow)
                    Exit For
                Next
                If vatRow IsNot Nothing Then
                    vatCodeB = vatRow.Codigo
                    vatPercentB = vatRow.Iva
                Else
                    If writeReport Then
                        report &= String.Format("ALGUNO DE LOS IVA'S NECESARIOS NO EXISTE EN LA TABLA DE IVA.") & vbCrLf
                        My.Computer.FileSystem.WriteAllText(reportFile, report, False)
                    End If
                    Exit Sub
                End If

                filter = "Iva=" & CapaUtil.zSQL.Numero(vatRateX)
                vatRow = Nothing
                For Each row As DataRow In vatTable.Select(filter)
                    vatRow = CType(row, CapaDatos.DsIva.IvaRow)
                    Exit For
                Next
                If vatRow IsNot Nothing Then
                    vatCodeX = vatRow.Codigo
                    vatPercentX = vatRow.Iva
                Else
                    If writeReport Then
                        report &= String.Format("ALGUNO DE LOS IVA'S NECESARIOS NO EXISTE EN LA TABLA DE IVA.") & vbCrLf
                        My.Computer.FileSystem.WriteAllText(reportFile, report, False)
                    End If
                    Exit Sub
                End If

                filter = "Iva=" & CapaUtil.zSQL.Numero(vatRateG)
                vatRow = Nothing
                For Each row As DataRow In vatTable.Select(filter)
                    vatRow = CType(row, CapaDatos.DsIva.IvaRow)
                    Exit For
                Next
                If vatRow IsNot Nothing Then
                    vatCodeG = vatRow.Codigo
                    vatPercentG = vatRow.Iva
                Else
                    If writeReport Then
                        report &= String.Format("ALGUNO DE LOS IVA'S NECESARIOS NO EXISTE EN LA TABLA DE IVA.") & vbCrLf
                        My.Computer.FileSystem.WriteAllText(reportFile, report, False)
                    End If
                    Exit Sub
                End If

                filter = "Iva=" & CapaUtil.zSQL.Numero(vatRateH)
                vatRow = Nothing
                For Each row As DataRow In vatTable.Select(filter)
                    vatRow = CType(row, CapaDatos.DsIva.IvaRow)
                    Exit For
                Next
                If vatRow IsNot Nothing Then
                    vatCodeH = vatRow.Codigo
                    vatPercentH = vatRow.Iva
                Else
                    If writeReport Then
                        report &= String.Format("ALGUNO DE LOS IVA'S NECESARIOS NO EXISTE EN LA TABLA DE IVA.") & vbCrLf
                        My.Computer.FileSystem.WriteAllText(reportFile, report, False)
                    End If
                    Exit Sub
                End If

                ' Each file matching envfradis* at the top level of the folder is meant to yield
                ' one note. That note is saved once, after all of the file's lines have been read.
                files = My.Computer.FileSystem.GetFiles(deliveryNotesPath, FileIO.SearchOption.SearchTopLevelOnly, "envfradis*.*")
                ' A header needs at least five fields (upper bound 4) and a line record at least
                ' sixteen (upper bound 15), because field 15 holds the unit price.
                minHeaderFields = 4
                minLineFields = 15
                For Each fileName In files
                    ' hasErrors is reset for each file. Any header problem sets it, which stops
                    ' the note from being saved, but the file is still renamed below.
                    hasErrors = False
                    Try
                        content = CapaUtil.zClsAplicacion.FileSystemVB6.ReadAllTextVB6(fileName, 1252)
                    Catch ex As Exception
                        If writeReport Then
                            report &= String.Format("EL FICHERO DE ALBARANES DE COMPRA: {0} ES DEMASIADO GRANDE O ERRÓNEO Y NO SERÁ PROCESADO.", fileName) & vbCrLf
                            My.Computer.FileSystem.WriteAllText(reportFile, report, False)
                        End If
                        hasErrors = True
                        Continue For
                    End Try
                    lines = Split(content, vbCrLf)
                    For lineIndex = 0 To lines.GetUpperBound(0)
                        line = lines(lineIndex).Trim()
                        If line <> "" Then
                            fields = Split(line, "|")
                            ' Split always returns at least one element, so field 0 can be read on
                            ' any non-blank line.
                            recordType = fields(0)
                            ' Header, line and CHK records are tested one after another rather
                            ' than with ElseIf. A record's type in field 0 matches at most one of
                            ' the tests.
                            If recordType = "CAB" Then
                                If fields.GetUpperBound(0) >= minHeaderFields Then
                                    ' Field 2 must pass EsFechaValida before ConvertirFecha converts it. The date
                                    ' becomes both the note date and the delivery date.
                                    If Not ArticleImporter2.EsFechaValida(fields(2)) Then
                                        hasErrors = True
                                        If writeReport Then
                                            report &= String.Format("LA FECHA DEL ALBARÁN DE COMPRA: {0} ES INCORRECTA >>> {1}", fields(2), line) & vbCrLf
                                        End If
                                        ' Exit For leaves the line loop, not the file loop. With
                                        ' hasErrors set, the note is not saved but the file is
                                        ' still renamed.
                                        Exit For
                                    End If
                                    noteDate = ArticleImporter2.ConvertirFecha(fields(2))
                                    ' Field 4 must be D. Any other value is treated as a
                                    ' rectifying note, and the whole file is rejected.
                                    If fields(4) <> "D" Then
                                        hasErrors = True
                                        If writeReport Then
                                            report &= String.Format("EL ALBARÁN {0} ES DE RECTIFICACIÓN. IMPOSIBLE PROCESARLO. >>> {1}", fileName, line) & vbCrLf
                                        End If
                                        Exit For
                                    End If
                                    ' The number is taken from numberingNote before the note is
                                    ' validated or saved. A result of 0 means no usable number,
                                    ' and the file is rejected.
                                    noteNumber = numberingNote.SiguienteNumero(series, "")
                                    If noteNumber = 0 Then
                                        If writeReport Then
                                            report &= String.Format("IMPOSIBLE CREAR EL ALBARÁN DE COMPRA {0}: NO ES POSIBLE PUES O SE HA LLEGADO AL LÍMITE O SE SOBREESCRIBIRÍAN ALBARANES >>> {1}", fileName, line) & vbCrLf
                                        End If
                                        hasErrors = True
                                        Exit For
                                    End If
                                    ' The header takes the default supplier and warehouse, and the
                                    ' file date serves as both the note date and the delivery
                                    ' date. The supplier's own note code is left empty.
                                    deliveryNote.Nuevo(New Object() {series, noteNumber})
                                    deliveryNote.Cabecera.Cod_Proveedor = defaultSupplier
                                    deliveryNote.Cabecera.Fecha_Albaran = noteDate
                                    deliveryNote.Cabecera.Fecha_Entrega = noteDate
                                    deliveryNote.Cabecera.Cod_Alba_Proveedor = ""
                                    deliveryNote.Cabecera.Cod_Almacen = defaultWarehouse
                                    deliveryNote.Cabecera.Tipo_Albaran = 1
                                    deliveryNote.Cabecera.IVA_Exento = False
                                    deliveryNote.RellenaNulosCabecera()
                                    ' This first validation sees only the header, so header faults
                                    ' reject the file before any line is read into the note.
                                    validationErrors = deliveryNote.ListaErroresValidacion()
                                    If validationErrors <> "" Then
                                        If writeReport Then
                                            report &= String.Format("EL ALBARÁN DE COMPRA {0} TIENE LOS SIGUIENTES ERRORES DE VALIDACIÓN: {1} >>> {2}", fileName, validationErrors, line) & vbCrLf
                                        End If
                                        hasErrors = True
                                        Exit For
                                    End If
                                    ' lineNumber restarts at 0 for every header, so the lines of
                                    ' each note are numbered from 1.
                                    lineNumber = 0
                                Else
                                    If writeReport Then
                                        report &= String.Format("EL ALBARÁN DE COMPRA {0} TIENE UNA CABECERA CON UN NÚMERO INCORRECTO DE CAMPOS >>> {1}", fileName, line) & vbCrLf
                                    End If
                                    hasErrors = True
                                    Exit For
                                End If
                            End If
                            ' Line records with fewer than sixteen fields are ignored without a
                            ' report entry. Each problem below logs the line and drops only that
                            ' line through Continue For. hasErrors stays unset, so the note is
                            ' still saved with the lines that passed.
                            If recordType = "LIN" AndAlso fields.GetUpperBound(0) >= minLineFields Then
                                If Not CapaUtil.zDecimales.TryParseRenverel(fields(1), articleCode) Then
                                    If writeReport Then
                                        report &= String.Format("EL CÓDIGO DEL ARTÍCULO {0} NO ES VÁLIDO >>> {1}", fields(1), line) & vbCrLf
                                    End If
                                    Continue For
                                End If
                                If articleCode <= 0 Then
                                    If writeReport Then
                                        report &= String.Format("EL CÓDIGO DEL ARTÍCULO {0} DEBE SER MAYOR QUE CERO >>> {1}", articleCode, line) & vbCrLf
                                    End If
                                    Continue For
                                End If
                                If Not article.Leer(New Object() {articleCode}) Then
                                    If writeReport Then
                                        report &= String.Format("EL ARTÍCULO {0} NO EXISTE EN LA BASE DE DATOS >>> {1}", articleCode, line) & vbCrLf
                                    End If
                                    Continue For
                                End If
                                ' Only inventory articles are accepted. Articles created by
                                ' ImportArticles are flagged that way.
                                If Not article.Article.Es_Inventariable Then
                                    If writeReport Then
                                        report &= String.Format("EL ARTÍCULO {0} NO ES INVENTARIABLE >>> {1}", articleCode, line) & vbCrLf
                                    End If
                                    Continue For
                                End If
                                ' The line's description comes from the stored article, not from
                                ' the file.
                                description = article.Article.Descripcion
                                If Not CapaUtil.zDecimales.TryParseRenverel(fields(8), quantity) Then
                                    If writeReport Then
                                        report &= String.Format("EL CAMPO 'UNIDADES' {0} NO ES CORRECTO >>> {1}", fields(8), line) & vbCrLf
                                    End If
                                    Continue For
                                End If
                                If Not CapaUtil.zDecimales.TryParseRenverel(fields(15), unitPrice) Then
                                    If writeReport Then
                                        report &= String.Format("EL CAMPO 'IMPORTE UNITARIO' {0} NO ES CORRECTO >>> {1}", fields(15), line) & vbCrLf
                                    End If
                                    Continue For
                                End If
                                ' Field 3 must be one of the seven letters; D or any other value
                                ' drops the line. Because of this test, the Select Case below
                                ' assigns both a code and a percentage on every line that reaches
                                ' it.
                                If fields(3) <> "A" AndAlso fields(3) <> "M" AndAlso fields(3) <> "B" AndAlso fields(3) <> "E" AndAlso fields(3) <> "X" AndAlso fields(3) <> "G" AndAlso fields(3) <> "H" Then
                                    If writeReport Then
                                        report &= String.Format("EL CAMPO DE IVA: {0} ES INCORRECTO O DE TIPO 'D' Y NO SE PROCESARÁ LA LÍNEA >>> {1}", fields(3), line) & vbCrLf
                                    End If
                                    Continue For
                                End If
                                Select Case fields(3)
                                    Case "A"
                                        vatCode = vatCodeA
                                        vatPercent = vatPercentA
                                    Case "M"
                                        vatCode = vatCodeM
                                        vatPercent = vatPercentM
                                    Case "B"
                                        vatCode = vatCodeB
                                        vatPercent = vatPercentB
                                    Case "E"
                                        vatCode = vatCodeE
                                        vatPercent = vatPercentE
                                    Case "X"
                                        vatCode = vatCodeX
                                        vatPercent = vatPercentX
                                    Case "G"
                                        vatCode = vatCodeG
                                        vatPercent = vatPercentG
                                    Case "H"
                                        vatCode = vatCodeH
                                        vatPercent = vatPercentH
                                End Select
                                noteLine = CType(deliveryNote.Lin(1).NewRow(), CapaDatos_Stocks.DsAlbaranesC.AlbaranesC_LineasRow)
                                noteLine.Serie_Albaran = series
                                ' Codigo is read back from the header created by Nuevo, so every
                                ' line carries the number taken at the CAB record.
                                noteLine.Codigo = deliveryNote.Cabecera.Codigo
                                lineNumber += 1
                                noteLine.Linea = Convert.ToInt32(lineNumber)
                                noteLine.Cod_Articulo = articleCode
                                noteLine.Descripcion_Articulo = description
                                ' Quantity passes through FUdsAlmacen before it becomes Uds.
                                ' Price, VAT code and percentage come from the line and the
                                ' resolved rate, with no discount, no free units, coefficient 1
                                ' and the default warehouse.
                                units = CapaUtil.zDecimales.FUdsAlmacen(quantity)
                                noteLine.Uds = units
                                noteLine.Precio = unitPrice
                                noteLine.Dto = 0
                                noteLine.Cod_IVA = vatCode
                                noteLine.Por_IVA = vatPercent
                                noteLine.Uds_Regaladas = 0
                                noteLine.Coeficiente = 1
                                noteLine.Indice_Coeficiente = 1
                                noteLine.Cod_Almacen = defaultWarehouse
                                deliveryNote.Lin(1).Rows.Add(noteLine)
                            End If
                            ' A CHK record stops reading the file, and any lines after it are
                            ' ignored.
                            If recordType = "CHK" Then
                                Exit For
                            End If
                        End If
                    Next
                    If Not hasErrors Then
                        ' Validation runs again now that the lines are attached, because the
                        ' header check saw a note with no lines.
                        validationErrors = deliveryNote.ListaErroresValidacion()
                        If validationErrors <> "" Then
                            If writeReport Then
                                report &= String.Format("INTENTANDO CREAR EL ALBARÁN {0} SE HAN PRODUCIDO LOS SIGUIENTES ERRORES DE VALIDACIÓN: {1} >>> {2}", fileName, validationErrors, lines(Math.Min(lineIndex, lines.GetUpperBound(0)))) & vbCrLf
                            End If
                            ' This Continue For belongs to the file loop, so the rename below is
                            ' skipped and the next run picks up the file again.
                            Continue For
                        End If
                        ' A failed save is logged and hasErrors is set, but the file is still
                        ' renamed.
                        If Not deliveryNote.Grabar(False, True, True, True) Then
                            If writeReport Then
                                report &= String.Format("INTENTANDO GRABAR EL ALBARÁN {0} SE HAN PRODUCIDO LOS SIGUIENTES ERRORES DE VALIDACIÓN: {1} >>> {2}", fileName, validationErrors, lines(Math.Min(lineIndex, lines.GetUpperBound(0)))) & vbCrLf
                            End If
                            hasErrors = True
                        End If
                    End If
                    ' The z prefix takes the file out of the envfradis* pattern, so it is not
                    ' imported twice.
                    My.Computer.FileSystem.RenameFile(fileName, "z" & My.Computer.FileSystem.GetName(fileName))
                Next
                ' The whole report is written once more at the end, which includes entries that
                ' were only appended during the file loop.
                If writeReport Then
                    My.Computer.FileSystem.WriteAllText(reportFile, report, False)
                End If
            End If
        End If
    End Sub
End Class
