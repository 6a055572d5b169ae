' Imports fixed-width text files from the configured folders into the stock tables. ImportArticles
' creates or overwrites articles from L lines, creating any missing family, subfamily and
' department, and adds alternative codes from E lines; ImportOffers writes offer prices and
' periods onto existing articles; ImportPurchaseDeliveryNotes builds purchase delivery notes from
' a C header and its L lines. Each method takes its settings from the same DTZensalixRow and does
' nothing when its folder is missing. It selects files by a fixed name prefix plus fileCode, reads
' them as code page 1252, splits them on CRLF and cuts fields from each trimmed line by 1-based
' column tables. Rejected lines go into a report text, which replaces the report file on every
' write, and processed files are renamed with a leading "z" so that the prefix no longer matches
' them on the next run.
Imports CapaDatos
Imports CapaDatos_Stocks
Imports CapaUtil

Partial Public Class ImportProcessor3

    '-----------------------------------------------------------------------------------------------------
    ' Carga los archivos de artículos y códigos alternativos
    '-----------------------------------------------------------------------------------------------------
    Public Shared Sub ImportArticles(
                ByVal config As DsImportaciones.DTZensalixRow,
                ByVal normalVat As Decimal, ByVal reducedVat As Decimal, ByVal superReducedVat As Decimal, ByVal exemptVat As Decimal, ByVal fileCode As String)
        Dim articleCode As Decimal, vatCode As Decimal, familyCode As Decimal, subfamilyCode As Decimal, alternativeCode As Decimal
        ' reportText collects every message of this call and is only appended to when report is
        ' True. Each write of reportFile passes append False, so the file is replaced with
        ' everything gathered so far. Calls that share the same reportFile therefore leave only
        ' the text of the last one that wrote it.
        Dim report As Boolean, reportFile As String, articlesPath As String, reportText As String = "", overwriteArticles As Boolean

        ' The configuration supplies the report switch, the report path, the source folder and
        ' whether existing articles may be overwritten. The four VAT parameters are rates that are
        ' looked up in the Iva table, not VAT codes.
        report = config.Rapport
        reportFile = config.FicheroRapport
        articlesPath = config.RutaArticulos
        overwriteArticles = config.SobreArticulos

        '--------------------------------------------------------------------------------------------------------
        ' Artículos
        '--------------------------------------------------------------------------------------------------------
        If My.Computer.FileSystem.DirectoryExists(articlesPath) Then
            ' Everything below runs only when the articles folder exists. A missing folder ends
            ' the method without reading any file and without writing the report file.
            Dim familyFileLines() As String
            Dim defaultFamily As Decimal
            Dim defaultSubfamily As Decimal

            '--------------------------------------------------------------------------------------------------------
            ' Familia y subfamilia por defecto
            '--------------------------------------------------------------------------------------------------------
            If My.Computer.FileSystem.FileExists(zClsAplicacion.Rutas.Ampliaciones & "\ZENSALIX-FAM.TXT") Then
                ' The defaults file is read from the Ampliaciones folder: its first line becomes
                ' the default family and its second the default subfamily. They are taken only
                ' when the file has at least two lines and the second one is not blank. Otherwise
                ' both defaults stay 0, and the L-line code then keeps the family and subfamily
                ' columns of the file.
                familyFileLines = Split(zClsAplicacion.FileSystemVB6.ReadAllTextVB6(zClsAplicacion.Rutas.Ampliaciones & "\ZENSALIX-FAM.TXT", 1252), vbNewLine)
                If familyFileLines.GetUpperBound(0) > 0 AndAlso familyFileLines(1).Trim <> "" Then
                    defaultFamily = CDec(familyFileLines(0))
                    defaultSubfamily = CDec(familyFileLines(1))
                End If
            End If

            Dim adapter As New zTableAdapter
            Dim vatAdapter As New zTableAdapter
            Dim familiesAdapter As New zTableAdapter
            Dim subfamiliesAdapter As New zTableAdapter
            Dim departmentsAdapter As New zTableAdapter
            Dim alternativesAdapter As New zTableAdapter
            Dim fileText As String, line As String
            Dim lines() As String
            Dim lineIndex As Integer, fieldIndex As Integer
            Dim fieldStart(16) As Integer, fieldEnd(16) As Integer
            Dim altFieldStart(3) As Integer, altFieldEnd(3) As Integer
            Dim fields(16) As String, altFields(3) As String
            Dim fieldCount As Integer, altFieldCount As Integer
            Dim validationErrors As String
            Dim vatTable As New CapaDatos.DsIva.IvaDataTable
            Dim vatRow As CapaDatos.DsIva.IvaRow
            Dim filter As String
            Dim normalVatCode As Decimal, reducedVatCode As Decimal, superReducedVatCode As Decimal, exemptVatCode As Decimal
            Dim normalVatPct As Decimal, reducedVatPct As Decimal, superReducedVatPct As Decimal, exemptVatPct As Decimal
            Dim fileName As String, recordType As String
            Dim departmentCode As Decimal
            Dim families As New DsFamilias.FamiliasDataTable
            Dim subfamilies As New DsSubFamilias.SubFamiliasDataTable
            Dim departments As New DsDepartamentos.DepartamentosDataTable
            Dim familyRow As DsFamilias.FamiliasRow
            Dim subfamilyRow As DsSubFamilias.SubFamiliasRow
            Dim departmentRow As DsDepartamentos.DepartamentosRow
            ' The three lookup editors and the two ArticuloMantenimiento instances are created
            ' once and reused for every line of every file. Each use first calls Nuevo or Leer to
            ' load the record it then edits.
            Dim familyEditor As New FamilyLookup
            Dim subfamilyEditor As New SubfamilyLookup
            Dim departmentEditor As New DepartmentLookup(False, False)
            Dim price As Decimal
            Dim article As New ArticuloMantenimiento(False, False, True, False, False, False, False, False, False, False, False)
            Dim description As String
            ' alternativeArticle differs from article only in its fifth constructor flag. It is
            ' the instance whose Lin(5) table receives the new alternative-code rows.
            Dim alternativeArticle As New ArticuloMantenimiento(False, False, True, False, True, False, False, False, False, False, False)
            Dim alternatives As New DsArticulos.Articulos_AlternativosDataTable
            Dim existingAlternative As DsArticulos.Articulos_AlternativosRow, newAlternative As DsArticulos.Articulos_AlternativosRow
            Dim nextLine As Decimal
            Dim files As System.Collections.ObjectModel.ReadOnlyCollection(Of String)

            If report Then
                reportText &= "*ARTÍCULOS Y CÓDIGOS ALTERNATIVOS*" & vbNewLine
            End If

            '--------------------------------------------------------------------------------------------------------
            ' Primero leemos la tabla de I.V.A.
            '--------------------------------------------------------------------------------------------------------
            vatAdapter.Fill(vatTable, "*", "Iva", "", "Codigo", False, True, "")

            '-------------------------------------------------------------------
            ' Datos generales de los I.V.A.'s
            '-------------------------------------------------------------------
            filter = "Iva='" & CStr(normalVat) & "'"
            ' Each of the four rates must match a row of the Iva table. The first matching row
            ' gives both the code stored on the articles and the rate itself. The filter compares
            ' Iva with the rate as quoted text, for example Iva='21' for a rate of 21. If any rate
            ' has no row, the report gathered so far is written and the method returns before any
            ' file is read or renamed.
            vatRow = Nothing
            For Each foundRow As DataRow In vatTable.Select(filter)
                vatRow = CType(foundRow, CapaDatos.DsIva.IvaRow)
                Exit For
            Next
            If vatRow IsNot Nothing Then
                normalVatCode = vatRow.Codigo
                normalVatPct = vatRow.Iva
            Else
                If report Then
                    reportText &= String.Format("ALGUNO DE LOS IVA'S NECESARIOS NO EXISTE EN LA TABLA DE IVA.") & vbNewLine
                    My.Computer.FileSystem.WriteAllText(reportFile, reportText, False)
                End If
                Exit Sub
            End If

            ' This is the same lookup for the reduced rate. The R, S and E letters on L lines
            ' depend on this lookup and the next two having succeeded.
            filter = "Iva='" & CStr(reducedVat) & "'"
            vatRow = Nothing
            For Each foundRow As DataRow In vatTable.Select(filter)
                vatRow = CType(foundRow, CapaDatos.DsIva.IvaRow)
                Exit For
            Next
            If vatRow IsNot Nothing Then
                reducedVatCode = vatRow.Codigo
                reducedVatPct = vatRow.Iva
            Else
                If report Then
                    reportText &= String.Format("ALGUNO DE LOS IVA'S NECESARIOS NO EXISTE EN LA TABLA DE IVA.") & vbNewLine
                    My.Computer.FileSystem.WriteAllText(reportFile, reportText, False)
                End If
                Exit Sub
            End If

            filter = "Iva='" & CStr(superReducedVat) & "'"
            vatRow = Nothing
            For Each foundRow As DataRow In vatTable.Select(filter)
                vatRow = CType(foundRow, CapaDatos.DsIva.IvaRow)
                Exit For
            Next
            If vatRow IsNot Nothing Then
                superReducedVatCode = vatRow.Codigo
                superReducedVatPct = vatRow.Iva
            Else
                If report Then
                    reportText &= String.Format("ALGUNO DE LOS IVA'S NECESARIOS NO EXISTE EN LA TABLA DE IVA.") & vbNewLine
                    My.Computer.FileSystem.WriteAllText(reportFile, reportText, False)
                End If
                Exit Sub
            End If

            filter = "Iva='" & CStr(exemptVat) & "'"
            vatRow = Nothing
            For Each foundRow As DataRow In vatTable.Select(filter)
                vatRow = CType(foundRow, CapaDatos.DsIva.IvaRow)
                Exit For
            Next
            If vatRow IsNot Nothing Then
                exemptVatCode = vatRow.Codigo
                exemptVatPct = vatRow.Iva
            Else
                If report Then
                    reportText &= String.Format("ALGUNO DE LOS IVA'S NECESARIOS NO EXISTE EN LA TABLA DE IVA.") & vbNewLine
                    My.Computer.FileSystem.WriteAllText(reportFile, reportText, False)
                End If
                Exit Sub
            End If

            '--------------------------------------------------------------------------------------------------------
            ' Leemos las tablas de familias, subfamilias y departamentos
            '--------------------------------------------------------------------------------------------------------
            familiesAdapter.Fill(families, "*", "Familias", "", "Codigo", True, True, "")
            ' The families, subfamilies and departments tables are loaded once, before any file is
            ' read, and serve as in-memory caches. FindByCodigo below checks them instead of the
            ' database. Every family, subfamily or department created during the run is added to
            ' them, so a later line with the same code does not try to create it again.
            subfamiliesAdapter.Fill(subfamilies, "*", "SubFamilias", "", "Codigo", True, True, "")
            departmentsAdapter.Fill(departments, "*", "Departamentos", "", "Codigo", True, True, "")

            '--------------------------------------------------------------------------------------------------------
            ' Abrimos cada fichero y creamos el correspondiente artículo
            '--------------------------------------------------------------------------------------------------------
            files = My.Computer.FileSystem.GetFiles(articlesPath, FileIO.SearchOption.SearchTopLevelOnly, "m" & fileCode & ".*")
            ' Field columns are 1-based and inclusive, and each one is cut with Substring(start -
            ' 1, end - start + 1). For example, field 4 is Substring(8, 35). The fields used below
            ' are: 2 for the article code, 4 for the description, 9 for the price, 11 for the VAT
            ' letter, and 12 and 13 for family and subfamily. A trimmed L line is padded with
            ' blanks up to column 94.
            fieldStart(1) = 1 : fieldEnd(1) = 1
            fieldStart(2) = 2 : fieldEnd(2) = 7
            fieldStart(3) = 8 : fieldEnd(3) = 8
            fieldStart(4) = 9 : fieldEnd(4) = 43
            fieldStart(5) = 44 : fieldEnd(5) = 47
            fieldStart(6) = 48 : fieldEnd(6) = 51
            fieldStart(7) = 52 : fieldEnd(7) = 52
            fieldStart(8) = 53 : fieldEnd(8) = 62
            fieldStart(9) = 63 : fieldEnd(9) = 72
            fieldStart(10) = 73 : fieldEnd(10) = 82
            fieldStart(11) = 83 : fieldEnd(11) = 83
            fieldStart(12) = 84 : fieldEnd(12) = 85
            fieldStart(13) = 86 : fieldEnd(13) = 87
            fieldStart(14) = 88 : fieldEnd(14) = 88
            fieldStart(15) = 89 : fieldEnd(15) = 94
            ' fieldCount is the index of the last field. This makes fieldEnd(fieldCount), which is
            ' 94, both the width every line is padded to and the last column read. The arrays run
            ' from 0 to 16, and only indices 1 to fieldCount are filled.
            fieldCount = 15
            ' E lines hold the main article code in columns 2-7 and the alternative code in
            ' columns 8-20; a trimmed E line is padded with blanks up to column 20.
            altFieldStart(1) = 1 : altFieldEnd(1) = 1
            altFieldStart(2) = 2 : altFieldEnd(2) = 7
            altFieldStart(3) = 8 : altFieldEnd(3) = 20
            altFieldCount = 3

            ' Files are handled in the order GetFiles returns them. A file that cannot be read is
            ' reported and skipped without being renamed, so it is found again on the next call.
            ' Every file that was read is renamed after its last line, whatever happened to the
            ' individual lines.
            For Each fileName In files

                Try
                    fileText = zClsAplicacion.FileSystemVB6.ReadAllTextVB6(fileName, 1252)
                Catch ex As Exception
                    ' The report is also written here, not only at the end, so the file already
                    ' holds this message if the method stops before its final write.
                    If report Then
                        reportText &= String.Format("EL FICHERO DE ARTÍCULO: {0} ES DEMASIADO GRANDE O ERRÓNEO Y NO SERÁ PROCESADO.", fileName) & vbNewLine
                        My.Computer.FileSystem.WriteAllText(reportFile, reportText, False)
                    End If
                    Continue For
                End Try
                ' The text is split on CRLF. The empty element left after a final CRLF is dropped
                ' by the blank-line test below.
                lines = Split(fileText, vbNewLine)

                For lineIndex = 0 To lines.GetUpperBound(0)
                    ' Because the line is trimmed before fields are cut, column numbers count from
                    ' the first non-blank character of the line.
                    line = lines(lineIndex).Trim

                    If line = "" Then Continue For
                    recordType = line.Substring(0, 1)
                    ' Only L (article) and E (alternative code) records are processed. A line with
                    ' any other first letter is ignored without a report entry.
                    If recordType <> "L" AndAlso recordType <> "E" Then Continue For

                    If recordType = "L" Then
                        For fieldIndex = 1 To fieldCount
                            ' Padding lets a short line still produce every field. For a
                            ' 50-character line, fields 7 to 15 come out as blanks, so the line
                            ' passes the article code checks and is then rejected at the VAT
                            ' letter check.
                            fields(fieldIndex) = line.PadRight(fieldEnd(fieldCount)).Substring(fieldStart(fieldIndex) - 1, fieldEnd(fieldIndex) - fieldStart(fieldIndex) + 1)
                        Next
                        ' When ZENSALIX-FAM.TXT supplied a positive family and subfamily, they
                        ' replace the file's columns 84-87 on every L line. The family and
                        ' subfamily checks below then see these values. fieldCount is always 15
                        ' here, so only the defaults file decides this.
                        If fieldCount >= 13 Then
                            If defaultFamily > 0 And defaultSubfamily > 0 Then
                                fields(12) = CStr(defaultFamily)
                                fields(13) = CStr(defaultSubfamily)
                            End If
                        End If

                        'COMPRUEBA LOS CÓDIGOS DE ARTICULO
                        If Not zRutinas.IsNumericoPuro(fields(2)) Then
                            If report Then reportText &= String.Format("EL CÓDIGO {0} NO ES UN NÚMERO ENTERO >>> {1}", fields(2), line) & vbNewLine
                            Continue For
                        End If
                        ' Leading zeros are removed before parsing, so "001234" becomes article
                        ' code 1234. A rejection at any of these three checks adds a report entry
                        ' and moves on to the next line, and nothing is created for that line.
                        fields(2) = fields(2).TrimStart({"0"c})
                        If Not zDecimales.TryParseRenverel(fields(2), articleCode) Then
                            If report Then reportText &= String.Format("EL CÓDIGO {0} NO ES VÁLIDO >>> {1}", fields(2), line) & vbNewLine
                            Continue For
                        End If
                        If articleCode <= 0 Then
                            If report Then reportText &= String.Format("EL CÓDIGO {0} DEBE SER MAYOR QUE CERO >>> {1}", articleCode, line) & vbNewLine
                            Continue For
                        End If

                        '-------------------------------------------------------------------------------------------------
                        ' COMPRUEBA EL TIPO DE IVA. DEVUELVE EL CODIGO DE IVA ASOCIADO
                        '-------------------------------------------------------------------------------------------------
                        If fields(11) <> "N" AndAlso fields(11) <> "R" AndAlso fields(11) <> "S" AndAlso fields(11) <> "E" Then
                            If report Then reportText &= String.Format("EL TIPO DE IVA {0} NO ES VALIDO >>> {1}", fields(11), line) & vbNewLine
                            Continue For
                        End If
                        ' The letter selects one of the four codes found in the Iva table at the
                        ' start. The same code is stored below as both the purchase and the sale
                        ' VAT code of the article.
                        Select Case fields(11)
                            Case "N"
                                vatCode = normalVatCode
                            Case "R"
                                vatCode = reducedVatCode
                            Case "S"
                                vatCode = superReducedVatCode
                            Case "E"
                                vatCode = exemptVatCode
                        End Select

                        'COMPRUEBA EL CÓDIGO DE FAMILIA Y SI NO EXISTE LO CREA
                        If Not zRutinas.IsNumericoPuro(fields(12)) Then
                            If report Then reportText &= String.Format("EL CÓDIGO DE FAMILIA {0} NO ES UN NÚMERO ENTERO >>> {1}", fields(12), line) & vbNewLine
                            Continue For
                        End If
                        fields(12) = fields(12).TrimStart({"0"c})
                        If Not zDecimales.TryParseRenverel(fields(12), familyCode) Then
                            If report Then reportText &= String.Format("EL CÓDIGO DE FAMILIA {0} NO ES VÁLIDO >>> {1}", fields(12), line) & vbNewLine
                            Continue For
                        End If
                        If familyCode <= 0 Then
                            If report Then reportText &= String.Format("EL CÓDIGO {0} DEBE SER MAYOR QUE CERO >>> {1}", familyCode, line) & vbNewLine
                            Continue For
                        End If
                        ' Department codes are not read from the file. Each article's sale
                        ' department is its family code, and a department with that code is
                        ' created if it is missing.
                        departmentCode = familyCode
                        familyRow = families.FindByCodigo(familyCode)
                        ' A family missing from the cache is saved with the description "FAMILIA "
                        ' plus its code, for example FAMILIA 12. Only when Grabar returns True is
                        ' a row holding just Codigo added to the cache. On failure the line is
                        ' reported and skipped, and the next line with the same code tries again.
                        If familyRow Is Nothing Then
                            familyEditor.Nuevo(familyCode)
                            familyEditor.Cabecera.Descripcion = "FAMILIA " & familyCode.ToString
                            familyEditor.RellenaNulosCabecera()
                            If familyEditor.Grabar(False, True, True, True) Then
                                familyRow = families.NewFamiliasRow
                                familyRow.Codigo = familyCode
                                families.AddFamiliasRow(familyRow)
                            Else
                                If report Then reportText &= String.Format("NO HA SIDO POSIBLE CREAR LA FAMILIA CORRESPONDIENTE AL VALOR DEL CAMPO 'FAMILIA': {0} >>> {1}", familyCode, line) & vbNewLine
                                Continue For
                            End If
                        End If

                        'COMPRUEBA EL CÓDIGO DE DEPARTAMENTO Y SI NO EXISTE LO CREA
                        departmentRow = departments.FindByCodigo(departmentCode)
                        ' The department is checked and created before the subfamily is validated.
                        ' A line later rejected for its subfamily or its price can therefore still
                        ' leave a new family and department saved. A new department gets
                        ' "DEPARTAMENTO n" and "DEPT.n" as descriptions, with printing level and
                        ' grouping type set to 1.
                        If departmentRow Is Nothing Then
                            departmentEditor.Nuevo(departmentCode)
                            departmentEditor.CurrentRow.Descripcion = "DEPARTAMENTO " & departmentCode.ToString
                            departmentEditor.CurrentRow.Descripcion_Abreviada = "DEPT." & departmentCode.ToString
                            departmentEditor.CurrentRow.Nivel_Impresion = 1
                            departmentEditor.CurrentRow.Tipo_Agrupacion_General = 1
                            departmentEditor.RellenaNulosCabecera()
                            If departmentEditor.Grabar(False, True, True, True) Then
                                departmentRow = departments.NewDepartamentosRow
                                departmentRow.Codigo = departmentCode
                                departments.AddDepartamentosRow(departmentRow)
                            Else
                                If report Then reportText &= String.Format("NO HA SIDO POSIBLE CREAR EL DEPARTAMENTO CORRESPONDIENTE AL VALOR: {0} >>> {1}", departmentCode, line) & vbNewLine
                                Continue For
                            End If
                        End If

                        'COMPRUEBA EL CÓDIGO DE SUBFAMILIA Y SI NO EXISTE LO CREA
                        If Not zRutinas.IsNumericoPuro(fields(13)) Then
                            If report Then reportText &= String.Format("EL CÓDIGO DE SUBFAMILIA {0} NO ES UN NÚMERO ENTERO >>> {1}", fields(13), line) & vbNewLine
                            Continue For
                        End If
                        fields(13) = fields(13).TrimStart({"0"c})
                        If Not zDecimales.TryParseRenverel(fields(13), subfamilyCode) Then
                            If report Then reportText &= String.Format("EL CÓDIGO DE SUBFAMILIA {0} NO ES VÁLIDO >>> {1}", fields(13), line) & vbNewLine
                            Continue For
                        End If
                        If subfamilyCode <= 0 Then
                            If report Then reportText &= String.Format("EL CÓDIGO {0} DEBE SER MAYOR QUE CERO >>> {1}", subfamilyCode, line) & vbNewLine
                            Continue For
                        End If
                        ' Subfamilies are looked up by their own code only, not together with the
                        ' family. A subfamily code created while reading one family's line is
                        ' therefore treated as existing for every later line, whatever its family.
                        subfamilyRow = subfamilies.FindByCodigo(subfamilyCode)
                        If subfamilyRow Is Nothing Then
                            subfamilyEditor.Nuevo(subfamilyCode)
                            subfamilyEditor.Cabecera.Descripcion = "SUBFAMILIA " & subfamilyCode.ToString
                            subfamilyEditor.RellenaNulosCabecera()
                            If subfamilyEditor.Grabar(False, True, True, True) Then
                                subfamilyRow = subfamilies.NewSubFamiliasRow
                                subfamilyRow.Codigo = subfamilyCode
                                subfamilies.AddSubFamiliasRow(subfamilyRow)
                            Else
                                If report Then reportText &= String.Format("NO HA SIDO POSIBLE CREAR LA SUBFAMILIA CORRESPONDIENTE AL VALOR DEL CAMPO 'SUBFAMILIA': {0} >>> {1}", subfamilyCode, line) & vbNewLine
                                Continue For
                            End If
                        End If

                        ' Field 9 is the ten-character sale price from columns 63 to 72, with four
                        ' implied decimals.
                        If Not zRutinas.IsNumericoPuro(fields(9)) Then
                            If report Then reportText &= String.Format("EL P.V.P. {0} NO ES UN NÚMERO ENTERO >>> {1}", fields(9), line) & vbNewLine
                            Continue For
                        End If

                        'CREA EL ARTÍCULO DE VENTAS
                        fields(9) = fields(9).Substring(0, 6) & "." & fields(9).Substring(6, 4)
                        ' For "0000123450", the line above gives "000012.3450", trimming the zeros
                        ' gives "12.3450", and removing the point leaves "123450", which
                        ' ImportePrecioDigitos turns into 12.345. For "0000009875", the trim
                        ' leaves ".9875", the next line makes it "0.9875", and the result is
                        ' 0.9875. An all-zero field ends as "00000", which gives a price of 0.
                        fields(9) = fields(9).TrimStart({"0"c})
                        If fields(9).Substring(0, 1) = "." Then fields(9) = "0" & fields(9)
                        fields(9) = fields(9).Replace(".", "")
                        price = ImportePrecioDigitos(fields(9))
                        ' The description is the 35-character slice of columns 9 to 43 exactly as
                        ' cut, trailing blanks included.
                        description = fields(4)
                        ' Leer both reports whether the article exists and loads it into article.
                        ' The overwrite branch therefore edits the stored record, while the other
                        ' branch starts a new one with Nuevo. When the article exists and
                        ' overwriting is not allowed, the line is reported and the article is left
                        ' unchanged, although its family, department and subfamily may already
                        ' have been created above.
                        If article.Leer(articleCode) Then
                            If Not overwriteArticles Then
                                If report Then reportText &= String.Format("EL ARTÍCULO {0} YA EXISTE Y NO SE HA AUTORIZADO SU SOBREESCRITURA >>> {1}", articleCode, line) & vbNewLine
                                Continue For
                            Else
                                ' Both branches set the same values: family, subfamily,
                                ' department, description, one VAT code for purchase and sale, all
                                ' five sale prices equal to the price from the file, and the
                                ' inventory flag.
                                article.Article.CodFamilia = familyCode
                                article.Article.CodSubfamilia = subfamilyCode
                                article.Article.Cod_Depto_Venta = departmentCode
                                article.Article.Descripcion = description
                                article.Article.Cod_IVA_Compra = vatCode
                                article.Article.Codigo_IVA_Venta = vatCode
                                article.Article.PVP1 = price
                                article.Article.PVP2 = price
                                article.Article.PVP3 = price
                                article.Article.PVP4 = price
                                article.Article.PVP5 = price
                                article.Article.Es_Inventariable = True
                                article.RellenaNulosCabecera()
                                ' The article is saved only when ListaErroresValidacion returns an
                                ' empty string. Otherwise the returned text is written to the
                                ' report together with the line, and nothing is saved.
                                validationErrors = article.ListaErroresValidacion()
                                If validationErrors.Length = 0 Then
                                    ' UPC on the first row of Lin(3) is set to 0 just before
                                    ' Grabar. This requires Lin(3) to hold at least one row after
                                    ' Leer, and likewise after Nuevo in the branch below.
                                    CType(article.Lin(3).Rows(0), DsArticulos.Articulos_CoeficientesRow).UPC = 0
                                    If Not article.Grabar(False, True, True, True) Then
                                        If report Then reportText &= String.Format("AL INTENTAR GRABAR EL ARTÍCULO {0}, SE HA PRODUCIDO UN ERROR >>> {1}", articleCode, line) & vbNewLine
                                        Continue For
                                    End If
                                Else
                                    If report Then reportText &= String.Format("EL ARTÍCULO {0} TIENE LOS SIGUIENTES ERRORES DE VALIDACIÓN: {1} >>> {2}", articleCode, validationErrors, line) & vbNewLine
                                    Continue For
                                End If
                            End If
                        Else
                            ' Nuevo prepares a new article that takes its code from the file. The
                            ' values set after it, and the validation and save steps, match the
                            ' overwrite branch above.
                            article.Nuevo(articleCode)
                            article.Article.CodFamilia = familyCode
                            article.Article.CodSubfamilia = subfamilyCode
                            article.Article.Cod_Depto_Venta = departmentCode
                            article.Article.Descripcion = description
                            article.Article.Cod_IVA_Compra = vatCode
                            article.Article.Codigo_IVA_Venta = vatCode
                            article.Article.PVP1 = price
                            article.Article.PVP2 = price
                            article.Article.PVP3 = price
                            article.Article.PVP4 = price
                            article.Article.PVP5 = price
                            article.Article.Es_Inventariable = True
                            article.RellenaNulosCabecera()
                            validationErrors = article.ListaErroresValidacion()
                            If validationErrors.Length = 0 Then
                                CType(article.Lin(3).Rows(0), DsArticulos.Articulos_CoeficientesRow).UPC = 0
                                If Not article.Grabar(False, True, True, True) Then
                                    If report Then reportText &= String.Format("AL INTENTAR GRABAR EL ARTÍCULO {0}, SE HA PRODUCIDO UN ERROR >>> {1}", articleCode, line) & vbNewLine
                                    Continue For
                                End If
                            Else
                                If report Then reportText &= String.Format("EL ARTÍCULO {0} TIENE LOS SIGUIENTES ERRORES DE VALIDACIÓN: {1} >>> {2}", articleCode, validationErrors, line) & vbNewLine
                                Continue For
                            End If
                        End If
                    End If

                    'CREA LOS CÓDIGOS DE ARTICULO ALTERNATIVOS DE COMPRA / VENTA
                    If recordType = "E" Then
                        For fieldIndex = 1 To altFieldCount
                            ' E lines are padded to column 20, the end of the alternative code,
                            ' before their three fields are cut.
                            altFields(fieldIndex) = line.PadRight(altFieldEnd(altFieldCount)).Substring(altFieldStart(fieldIndex) - 1, altFieldEnd(fieldIndex) - altFieldStart(fieldIndex) + 1)
                        Next

                        'COMPRUEBA LOS CÓDIGOS DE ARTICULO
                        If Not zRutinas.IsNumericoPuro(altFields(2)) Then
                            If report Then reportText &= String.Format("EL CÓDIGO {0} NO ES UN NÚMERO ENTERO >>> {1}", altFields(2), line) & vbNewLine
                        Else
                            altFields(2) = altFields(2).TrimStart({"0"c})
                            If Not zDecimales.TryParseRenverel(altFields(2), articleCode) Then
                                If report Then reportText &= String.Format("EL CÓDIGO {0} NO ES VÁLIDO >>> {1}", altFields(2), line) & vbNewLine
                            ElseIf articleCode <= 0 Then
                                If report Then reportText &= String.Format("EL CÓDIGO {0} DEBE SER MAYOR QUE CERO >>> {1}", articleCode, line) & vbNewLine
                            ElseIf Not zRutinas.IsNumericoPuro(altFields(3)) Then
                                If report Then reportText &= String.Format("EL CÓDIGO ALTERNATIVO {0} NO ES UN NÚMERO ENTERO >>> {1}", altFields(3), line) & vbNewLine
                            Else
                                altFields(3) = altFields(3).TrimStart({"0"c})
                                If Not zDecimales.TryParseRenverel(altFields(3), alternativeCode) Then
                                    If report Then reportText &= String.Format("EL CÓDIGO ALTERNATIVO {0} NO ES VÁLIDO >>> {1}", altFields(3), line) & vbNewLine
                                ElseIf alternativeCode <= 0 Then
                                    If report Then reportText &= String.Format("EL CÓDIGO ALTERNATIVO {0} DEBE SER MAYOR QUE CERO >>> {1}", alternativeCode, line) & vbNewLine
                                ElseIf alternativeCode = articleCode Then
                                    If report Then reportText &= String.Format("EL CÓDIGO ALTERNATIVO {0} NO PUEDE SER IGUAL QUE EL CÓDIGO PRINCIPAL {1} >>> {2}", alternativeCode, articleCode, line) & vbNewLine
                                ElseIf alternativeArticle.Leer(alternativeCode) Then
                                    If report Then reportText &= String.Format("EL CÓDIGO ALTERNATIVO {0} NO PUEDE EXISTIR COMO CÓDIGO PRINCIPAL {1} >>> {2}", alternativeCode, articleCode, line) & vbNewLine
                                Else
                                    ' This check queries the database on every E line rather than
                                    ' a cache, so an alternative saved by an earlier E line in the
                                    ' same run is seen. Codigo_Alternativo is compared as quoted
                                    ' text, which matches how the new row stores it with ToString.
                                    filter = "Codigo_Alternativo='" & CStr(alternativeCode) & "' AND (Tipo=2 OR Tipo=3)"
                                    alternativesAdapter.Fill(alternatives, "*", "Articulos_Alternativos", filter, "", False, True, "")
                                    existingAlternative = Nothing
                                    ' Only whether the query returned a row matters here. The
                                    ' first row is taken and the loop is left.
                                    For Each foundRow As DataRow In alternatives.Select()
                                        existingAlternative = CType(foundRow, DsArticulos.Articulos_AlternativosRow)
                                        Exit For
                                    Next
                                    If existingAlternative IsNot Nothing Then
                                        If report Then reportText &= String.Format("EL CÓDIGO ALTERNATIVO {0} YA EXISTE COMO CÓDIGO ALTERNATIVO DE VENTA O COMPRA-VENTA EN UN ARTÍCULO >>> {1}", alternativeCode, line) & vbNewLine
                                    ElseIf alternativeArticle.Leer(articleCode) Then
                                        newAlternative = CType(alternativeArticle.Lin(5).NewRow, DsArticulos.Articulos_AlternativosRow)
                                        newAlternative.Codigo = articleCode
                                        ' The new line number is one above the highest Linea
                                        ' already among the article's Lin(5) rows, for example 4
                                        ' when the highest is 3. Numbers above 99999 are refused
                                        ' and reported.
                                        nextLine = CType(alternativeArticle.Lineas_MaximoValorEntero(5, "Linea") + 1, Decimal)
                                        If nextLine > 99999 Then
                                            If report Then reportText &= String.Format("NO ES POSIBLE CREAR MÁS LÍNEAS DE CÓDIGOS ALTERNATIVOS, YA QUE SE EXCEDE DEL MÁXIMO DE 99999 >>> {0}", line) & vbNewLine
                                        Else
                                            newAlternative.Linea = nextLine
                                            newAlternative.Codigo_Alternativo = alternativeCode.ToString
                                            newAlternative.Codigo_Proveedor = 0
                                            newAlternative.Unidades = 1
                                            ' New alternatives are stored with Tipo 3, supplier 0
                                            ' and one unit. A later E line that repeats the same
                                            ' alternative code finds this row through the Tipo=2
                                            ' OR Tipo=3 query and is refused.
                                            newAlternative.Tipo = 3
                                            alternativeArticle.Lin(5).Rows.Add(newAlternative)
                                            ' A failed save is only reported. The row stays in
                                            ' alternativeArticle's Lin(5) table until the next
                                            ' Leer reloads that instance.
                                            If Not alternativeArticle.Grabar(False, True, True, True) Then
                                                If report Then reportText &= String.Format("SE HA PRODUCIDO UN ERROR AL GRABAR LA LÍNEA DE CÓDIGOS ALTERNATIVOS >>> {0}", line) & vbNewLine
                                            End If
                                        End If
                                    Else
                                        If report Then reportText &= String.Format("EL ARTÍCULO CON CÓDIGO PRINCIPAL {0} NO EXISTE. IMPOSIBLE CREAR CÓDIGOS ALTERNATIVOS. >>> {1}", articleCode, line) & vbNewLine
                                    End If
                                End If
                            End If
                        End If
                    End If

                Next
                ' The "z" prefix takes the file out of the "m" plus fileCode pattern for later
                ' runs. RenameFile receives a bare name, so the file stays in the articles folder.
                My.Computer.FileSystem.RenameFile(fileName, "z" & My.Computer.FileSystem.GetName(fileName))

            Next

            '------------------------------------------------------------------------------
            ' Vuelca los errores a fichero
            '------------------------------------------------------------------------------
            If report Then
                ' This final write happens when report is on, even if no file matched. In that
                ' case the report file holds only the section header.
                My.Computer.FileSystem.WriteAllText(reportFile, reportText, False)
            End If

        End If

    End Sub

    '-----------------------------------------------------------------------------------------------------
    ' Carga los archivos de ofertas
    '-----------------------------------------------------------------------------------------------------
    Public Shared Sub ImportOffers(ByVal config As DsImportaciones.DTZensalixRow, ByVal fileCode As String)
        Dim report As Boolean, reportFile As String, offersPath As String, reportText As String = ""

        report = config.Rapport
        reportFile = config.FicheroRapport
        offersPath = config.RutaOfertas

        Dim fileText As String, line As String, lines() As String, lineIndex As Integer, fieldIndex As Integer
        Dim fieldStart() As Integer, fieldEnd() As Integer, fields() As String, articleCode As Decimal, offerPrice As Decimal
        Dim dateText As String, startDate As Date, endDate As Date
        Dim fieldCount As Integer, fileName As String, article As ArticuloMantenimiento
        Dim files As System.Collections.ObjectModel.ReadOnlyCollection(Of String)

        ' Nothing happens when the offers folder does not exist, and the report file is not
        ' written either.
        If My.Computer.FileSystem.DirectoryExists(offersPath) Then
            Dim offersAdapter As New zTableAdapter
            Dim articlesAdapter As New zTableAdapter

            ReDim fieldStart(16)
            ReDim fieldEnd(16)
            ReDim fields(16)

            ' A single ArticuloMantenimiento, with every constructor flag False, is reused for all
            ' lines. Each line loads its article with Leer before changing it.
            article = New ArticuloMantenimiento(False, False, False, False, False, False, False, False, False, False, False)

            If report Then
                reportText &= "*OFERTAS*" & vbNewLine
            End If

            ' Offer files are those whose names start with "tv" followed by fileCode, with any
            ' extension.
            files = My.Computer.FileSystem.GetFiles(offersPath, FileIO.SearchOption.SearchTopLevelOnly, "tv" & fileCode & ".*")

            ' L-line layout: field 2 is the article code (columns 2 to 7), field 4 is the offer
            ' price (columns 18 to 27, ten digits with four implied decimals), and fields 7 and 8
            ' are the start and end dates (columns 44 to 51 and 52 to 59, as yyyymmdd). Fields 3,
            ' 5 and 6 are cut but not read. A trimmed line is padded up to column 59.
            fieldStart(1) = 1 : fieldEnd(1) = 1
            fieldStart(2) = 2 : fieldEnd(2) = 7
            fieldStart(3) = 8 : fieldEnd(3) = 17
            fieldStart(4) = 18 : fieldEnd(4) = 27
            fieldStart(5) = 28 : fieldEnd(5) = 35
            fieldStart(6) = 36 : fieldEnd(6) = 43
            fieldStart(7) = 44 : fieldEnd(7) = 51
            fieldStart(8) = 52 : fieldEnd(8) = 59
            fieldCount = 8

            ' As in ImportArticles, an unreadable file is reported and left with its name
            ' unchanged. Every file that was read is renamed after its last line.
            For Each fileName In files

                Try
                    fileText = zClsAplicacion.FileSystemVB6.ReadAllTextVB6(fileName, 1252)
                Catch ex As Exception
                    If report Then
                        reportText &= String.Format("EL FICHERO DE OFERTAS: {0} ES DEMASIADO GRANDE O ERRÓNEO Y NO SERÁ PROCESADO.", fileName) & vbNewLine
                        My.Computer.FileSystem.WriteAllText(reportFile, reportText, False)
                    End If
                    Continue For
                End Try

                lines = Split(fileText, vbNewLine)

                For lineIndex = 0 To lines.GetUpperBound(0)

                    line = lines(lineIndex).Trim

                    If line <> "" Then
                        ' Only L lines are handled. Any other non-blank line is skipped without a
                        ' report entry.
                        If line.Substring(0, 1) = "L" Then

                            For fieldIndex = 1 To fieldCount
                                fields(fieldIndex) = line.PadRight(fieldEnd(fieldCount)).Substring(fieldStart(fieldIndex) - 1, fieldEnd(fieldIndex) - fieldStart(fieldIndex) + 1)
                            Next

                            'COMPRUEBA LOS CÓDIGOS DE ARTICULO
                            If Not zRutinas.IsNumericoPuro(fields(2)) Then
                                If report Then reportText &= String.Format("EL CÓDIGO {0} NO ES UN NÚMERO ENTERO >>> {1}", fields(2), line) & vbNewLine
                                Continue For
                            End If
                            ' These are the same article code checks as in ImportArticles: digits
                            ' only, leading zeros removed, parsed, and greater than zero.
                            fields(2) = fields(2).TrimStart({"0"c})
                            If Not zDecimales.TryParseRenverel(fields(2), articleCode) Then
                                If report Then reportText &= String.Format("EL CÓDIGO {0} NO ES VÁLIDO >>> {1}", fields(2), line) & vbNewLine
                                Continue For
                            End If
                            If articleCode <= 0 Then
                                If report Then reportText &= String.Format("EL CÓDIGO {0} DEBE SER MAYOR QUE CERO >>> {1}", articleCode, line) & vbNewLine
                                Continue For
                            End If
                            ' Offers are never created for unknown codes. Leer loads the existing
                            ' article, and the offer values set further down are applied to that
                            ' loaded record, so its other fields keep their stored values.
                            If Not article.Leer(articleCode) Then
                                If report Then reportText &= String.Format("EL ARTÍCULO CON CÓDIGO {0} NO EXISTE >>> {1}", articleCode, line) & vbNewLine
                                Continue For
                            End If

                            If Not zRutinas.IsNumericoPuro(fields(4)) Then
                                If report Then reportText &= String.Format("EL P.V.P. {0} NO ES UN NÚMERO ENTERO >>> {1}", fields(4), line) & vbNewLine
                                Continue For
                            End If
                            ' This is the same ten-digit conversion as for article prices. For
                            ' example, "0000098750" reaches ImportePrecioDigitos as "98750".
                            fields(4) = fields(4).Substring(0, 6) & "." & fields(4).Substring(6, 4)
                            fields(4) = fields(4).TrimStart({"0"c})
                            If fields(4).Substring(0, 1) = "." Then fields(4) = "0" & fields(4)
                            fields(4) = fields(4).Replace(".", "")
                            offerPrice = ImportePrecioDigitos(fields(4))

                            'COMPRUEBA LA FECHA INICIO
                            If Not zRutinas.IsNumericoPuro(fields(7)) Then
                                If report Then reportText &= String.Format("LA FECHA INICIAL {0} ES INCORRECTA >>> {1}", fields(7), line) & vbNewLine
                                Continue For
                            Else
                                If fields(7).Length <> 8 Then
                                    If report Then reportText &= String.Format("LA FECHA INICIAL {0} ES INCORRECTA >>> {1}", fields(7), line) & vbNewLine
                                    Continue For
                                Else
                                    ' The text is rearranged as day/month/year only for the IsDate
                                    ' check. ConvertirFecha below receives the original eight digits.
                                    dateText = fields(7).Substring(6, 2) & "/" & fields(7).Substring(4, 2) & "/" & fields(7).Substring(0, 4)
                                    ' The yyyymmdd digits become dd/mm/yyyy for IsDate, so a day
                                    ' that does not exist, such as 31 in month 04, is rejected
                                    ' here. The rejection message quotes the rearranged text, not
                                    ' the digits from the file.
                                    If Not IsDate(dateText) Then
                                        If report Then reportText &= String.Format("LA FECHA INICIAL {0} ES INCORRECTA >>> {1}", dateText, line) & vbNewLine
                                        Continue For
                                    End If
                                    startDate = ArticleImporter2.ConvertirFecha(fields(7))
                                End If
                            End If

                            'COMPRUEBA LA FECHA FINAL
                            If Not zRutinas.IsNumericoPuro(fields(8)) Then
                                If report Then reportText &= String.Format("LA FECHA FINAL {0} ES INCORRECTA >>> {1}", fields(8), line) & vbNewLine
                                Continue For
                            Else
                                If fields(8).Length <> 8 Then
                                    If report Then reportText &= String.Format("LA FECHA FINAL {0} ES INCORRECTA >>> {1}", fields(8), line) & vbNewLine
                                    Continue For
                                Else
                                    dateText = fields(8).Substring(6, 2) & "/" & fields(8).Substring(4, 2) & "/" & fields(8).Substring(0, 4)
                                    If Not IsDate(dateText) Then
                                        If report Then reportText &= String.Format("LA FECHA FINAL {0} ES INCORRECTA >>> {1}", dateText, line) & vbNewLine
                                        Continue For
                                    End If
                                    endDate = ArticleImporter2.ConvertirFecha(fields(8))
                                End If
                            End If

                            'COMPRUEBA EL RANGO DE FECHAS
                            If fields(7) > fields(8) Then
                                ' This point is reached when the start text sorts after the end
                                ' text. Because both are eight-digit yyyymmdd strings, comparing
                                ' them character by character orders them the same way as the
                                ' dates they encode. Equal start and end dates, which make a
                                ' one-day offer, pass.
                                If report Then reportText &= String.Format("LA FECHA INICIAL {0} NO PUEDE SER MAYOR QUE LA FECHA FINAL {1} >>> {2}", fields(7), fields(8), line) & vbNewLine
                                Continue For
                            End If

                            ' The offer is written to the Oferta1 fields with its discount set to
                            ' 0 and Tipo_Oferta_Activa set to 1. Any values these five fields held
                            ' before are replaced.
                            article.Article.Fecha_Inicial_Oferta = startDate
                            article.Article.Fecha_Final_Oferta = endDate
                            article.Article.Tipo_Oferta_Activa = 1
                            article.Article.Oferta1_Precio = offerPrice
                            article.Article.Oferta1_Dto = 0

                            ' Each accepted line is saved separately. Several L lines for the same
                            ' article leave the values of the last one that was saved.
                            If Not article.Grabar(False, True, True, True) Then
                                If report Then reportText &= String.Format("SE HA PRODUCIDO UN ERROR AL GRABAR LA OFERTA DEL ARTÍCULO {0} >>> {1}", articleCode, line) & vbNewLine
                                Continue For
                            End If
                        End If
                    End If
                Next

                ' The "z" prefix takes the file out of the "tv" plus fileCode pattern, and the
                ' file stays in the offers folder.
                My.Computer.FileSystem.RenameFile(fileName, "z" & My.Computer.FileSystem.GetName(fileName))

            Next

            If report Then
                ' This write passes append False like the others, so it replaces whatever an
                ' earlier import wrote to the same report file.
                My.Computer.FileSystem.WriteAllText(reportFile, reportText, False)
            End If
        End If

    End Sub

    '-----------------------------------------------------------------------------------------------------
    ' Carga los archivos de albaranes de compras
    '-----------------------------------------------------------------------------------------------------
    Public Shared Sub ImportPurchaseDeliveryNotes(ByVal config As DsImportaciones.DTZensalixRow, ByVal serie As String, ByVal fileCode As String, ByVal normalVat As Decimal, ByVal reducedVat As Decimal, ByVal superReducedVat As Decimal, ByVal exemptVat As Decimal, ByVal withSurcharge As Boolean)
        Dim articleCode As Decimal, vatPct As Decimal, vatCode As Decimal, lineNumber As Decimal
        Dim report As Boolean, reportFile As String, notesPath As String, warehouseCode As Decimal, supplierCode As Decimal
        Dim reportText As String = ""

        report = config.Rapport
        reportFile = config.FicheroRapport
        notesPath = config.RutaAlbaC
        ' The supplier and warehouse of every created note come from the configuration, not from
        ' the files. Each note belongs to AlbaCProveedor, and each of its lines is stocked into
        ' AlbaCAlmacen.
        supplierCode = config.AlbaCProveedor
        warehouseCode = config.AlbaCAlmacen

        If My.Computer.FileSystem.DirectoryExists(notesPath) Then
            Dim adapter As New zTableAdapter
            Dim fileText As String, line As String
            Dim lines() As String
            Dim lineIndex As Integer, fieldIndex As Integer
            Dim headerStart(6) As Integer, headerEnd(6) As Integer
            Dim lineStart(9) As Integer, lineEnd(9) As Integer
            Dim headerFields(6) As String, lineFields(9) As String
            Dim noteNumber As Decimal
            Dim headerFieldCount As Integer, lineFieldCount As Integer
            Dim validationErrors As String, fileName As String
            Dim vatAdapter As New zTableAdapter
            Dim vatTable As New CapaDatos.DsIva.IvaDataTable
            Dim vatRow As CapaDatos.DsIva.IvaRow
            Dim supplierNoteNumber As String = ""
            Dim noteDate As Date
            ' note builds and saves the delivery notes. numberFinder, created with a different
            ' first flag, is used only to obtain the next number in the series.
            Dim note As New PriceUpdater2(True, False)
            Dim numberFinder As New PriceUpdater2(False, False)
            ' The article instance is used only to check that a line's article exists and is
            ' flagged as inventoried. Nothing is saved through it.
            Dim article As New ArticuloMantenimiento(False, False, False, False, False, False, False, False, False, False, False)
            Dim supplier As SupplierReader
            Dim warehouse As WarehouseLookup

            If report Then
                reportText &= "*ALBARANES DE COMPRA*" & vbNewLine
            End If

            '-----------------------------------------------------------------------------------------------------------------------
            ' Comprobamos datos necesarios
            '-----------------------------------------------------------------------------------------------------------------------
            supplier = New SupplierReader
            ' The default supplier and the default warehouse must both exist before any file is
            ' touched. If either is missing, the report is written and the method returns, and
            ' every file keeps its name.
            If Not supplier.Leer(supplierCode) Then
                If report Then
                    reportText &= String.Format("EL PROVEEDOR ESPECIFICADO POR DEFECTO: {0} NO EXISTE.", supplierCode) & vbNewLine
                    My.Computer.FileSystem.WriteAllText(reportFile, reportText, False)
                End If
                Exit Sub
            Else
                warehouse = New WarehouseLookup
                If Not warehouse.Leer(warehouseCode) Then
                    If report Then
                        reportText &= String.Format("EL ALMACÉN ESPECIFICADO POR DEFECTO: {0} NO EXISTE.", warehouseCode) & vbNewLine
                        My.Computer.FileSystem.WriteAllText(reportFile, reportText, False)
                    End If
                    Exit Sub
                End If
            End If

            '--------------------------------------------------------------------------------------------------------
            ' Primero leemos la tabla de I.V.A.
            '--------------------------------------------------------------------------------------------------------
            vatAdapter.Fill(vatTable, "*", "Iva", "", "Codigo", False, True, "")

            Dim articleDescription As String, unitsText As String
            Dim noteLine As DsAlbaranesC.AlbaranesC_LineasRow
            Dim storeUnits As Decimal
            Dim noteFailed As Boolean
            Dim headerFound As Boolean
            Dim filter As String
            Dim normalVatCode As Decimal, reducedVatCode As Decimal, superReducedVatCode As Decimal, exemptVatCode As Decimal
            Dim normalVatPct As Decimal, reducedVatPct As Decimal, superReducedVatPct As Decimal, exemptVatPct As Decimal
            Dim recordType As String
            Dim sign As Decimal, units As Decimal, unitPrice As Decimal
            Dim files As System.Collections.ObjectModel.ReadOnlyCollection(Of String)

            'COMPRUEBA EL TIPO DE IVA. DEVUELVE EL CODIGO Y EL IVA ASOCIADO AL TIPO ESPECIFICADO
            filter = "Iva=" & CStr(normalVat)
            ' Unlike ImportArticles, the filter compares Iva as a number without quotes, for
            ' example Iva=21. The rates found here are used as well as the codes, because each
            ' note line stores both the VAT code and its percentage.
            vatRow = Nothing
            For Each foundRow As DataRow In vatTable.Select(filter)
                vatRow = CType(foundRow, CapaDatos.DsIva.IvaRow)
                Exit For
            Next
            If vatRow IsNot Nothing Then
                normalVatCode = vatRow.Codigo
                normalVatPct = vatRow.Iva
            Else
                If report Then
                    reportText &= String.Format("ALGUNO DE LOS IVA'S NECESARIOS NO EXISTE EN LA TABLA DE IVA.") & vbNewLine
                    My.Computer.FileSystem.WriteAllText(reportFile, reportText, False)
                End If
                Exit Sub
            End If

            filter = "Iva=" & CStr(reducedVat)
            vatRow = Nothing
            For Each foundRow As DataRow In vatTable.Select(filter)
                vatRow = CType(foundRow, CapaDatos.DsIva.IvaRow)
                Exit For
            Next
            If vatRow IsNot Nothing Then
                reducedVatCode = vatRow.Codigo
                reducedVatPct = vatRow.Iva
            Else
                If report Then
                    reportText &= String.Format("ALGUNO DE LOS IVA'S NECESARIOS NO EXISTE EN LA TABLA DE IVA.") & vbNewLine
                    My.Computer.FileSystem.WriteAllText(reportFile, reportText, False)
                End If
                Exit Sub
            End If

            filter = "Iva=" & CStr(superReducedVat)
            vatRow = Nothing
            For Each foundRow As DataRow In vatTable.Select(filter)
                vatRow = CType(foundRow, CapaDatos.DsIva.IvaRow)
                Exit For
            Next
            If vatRow IsNot Nothing Then
                superReducedVatCode = vatRow.Codigo
                superReducedVatPct = vatRow.Iva
            Else
                If report Then
                    reportText &= String.Format("ALGUNO DE LOS IVA'S NECESARIOS NO EXISTE EN LA TABLA DE IVA.") & vbNewLine
                    My.Computer.FileSystem.WriteAllText(reportFile, reportText, False)
                End If
                Exit Sub
            End If

            filter = "Iva=" & CStr(exemptVat)
            vatRow = Nothing
            For Each foundRow As DataRow In vatTable.Select(filter)
                vatRow = CType(foundRow, CapaDatos.DsIva.IvaRow)
                Exit For
            Next
            If vatRow IsNot Nothing Then
                exemptVatCode = vatRow.Codigo
                exemptVatPct = vatRow.Iva
            Else
                If report Then
                    reportText &= String.Format("ALGUNO DE LOS IVA'S NECESARIOS NO EXISTE EN LA TABLA DE IVA.") & vbNewLine
                    My.Computer.FileSystem.WriteAllText(reportFile, reportText, False)
                End If
                Exit Sub
            End If

            '--------------------------------------------------------------------------------------------------------
            ' Abrimos cada fichero y procesamos las líneas
            '--------------------------------------------------------------------------------------------------------
            files = My.Computer.FileSystem.GetFiles(notesPath, FileIO.SearchOption.SearchTopLevelOnly, "v" & fileCode & "*.*")
            ' For header records, field 3 is the supplier's note number and field 5 is the note
            ' date. A trimmed C line is padded with blanks up to column 26.
            headerStart(1) = 1 : headerEnd(1) = 1          'clave
            headerStart(2) = 2 : headerEnd(2) = 7
            headerStart(3) = 8 : headerEnd(3) = 13
            headerStart(4) = 14 : headerEnd(4) = 14
            headerStart(5) = 15 : headerEnd(5) = 22
            headerStart(6) = 23 : headerEnd(6) = 26
            headerFieldCount = 6
            ' For line records, the fields are: 2 for the article code, 4 for the signed units, 5
            ' for the description, 6 for the unit price and 8 for the VAT letter. A trimmed L line
            ' is padded with blanks up to column 91.
            lineStart(1) = 1 : lineEnd(1) = 1
            lineStart(2) = 2 : lineEnd(2) = 7
            lineStart(3) = 8 : lineEnd(3) = 13
            lineStart(4) = 14 : lineEnd(4) = 22
            lineStart(5) = 23 : lineEnd(5) = 57
            lineStart(6) = 58 : lineEnd(6) = 67
            lineStart(7) = 68 : lineEnd(7) = 80
            lineStart(8) = 81 : lineEnd(8) = 81                 'codigo de IVA
            lineStart(9) = 82 : lineEnd(9) = 91
            lineFieldCount = 9

            ' Note files match "v" and fileCode followed by any further characters, so unlike the
            ' other two imports a name may continue after fileCode. Each file yields at most one
            ' saved note: noteFailed and headerFound are reset here, and Grabar runs only once,
            ' after every line of the file has been read.
            For Each fileName In files

                noteFailed = False
                headerFound = False

                Try
                    fileText = zClsAplicacion.FileSystemVB6.ReadAllTextVB6(fileName, 1252)
                Catch ex As Exception
                    If report Then
                        reportText &= String.Format("EL FICHERO DE ALBARANES DE COMPRA: {0} ES DEMASIADO GRANDE O ERRÓNEO Y NO SERÁ PROCESADO.", fileName) & vbNewLine
                        My.Computer.FileSystem.WriteAllText(reportFile, reportText, False)
                    End If
                    ' An unreadable file is reported and skipped without being renamed, so it is
                    ' tried again on the next call.
                    noteFailed = True
                    Continue For
                End Try

                lines = Split(fileText, vbNewLine)

                For lineIndex = 0 To lines.GetUpperBound(0)

                    'PARA CADA LÍNEA DEL FICHERO

                    If lines(lineIndex).Length >= headerEnd(headerFieldCount) - 1 Then

                        line = lines(lineIndex).Trim

                        If line <> "" Then

                            'COMPRUEBA EL TIPO DE REGISTRO
                            recordType = line.Substring(0, 1)

                            If recordType = "C" Then

                                'CARGAMOS LOS DATOS DE LA CABECERA
                                For fieldIndex = 1 To headerFieldCount
                                    ' Header lines are padded up to column 26 before their six
                                    ' fields are cut.
                                    headerFields(fieldIndex) = line.PadRight(headerEnd(headerFieldCount)).Substring(headerStart(fieldIndex) - 1, headerEnd(fieldIndex) - headerStart(fieldIndex) + 1)
                                Next

                                'COMPROBAMOS LA FECHA DEL MOVIMIENTO
                                If Not ArticleImporter2.EsFechaValida(headerFields(5)) Then
                                    ' An invalid header date marks the whole file as failed and
                                    ' stops reading it. No note is saved, yet the file is still
                                    ' renamed below.
                                    noteFailed = True
                                    If report Then
                                        reportText &= String.Format("LA FECHA DEL ALBARÁN DE COMPRA: {0} ES INCORRECTA >>> {1}", headerFields(5), line) & vbNewLine
                                        My.Computer.FileSystem.WriteAllText(reportFile, reportText, False)
                                    End If
                                    Exit For
                                End If
                                noteDate = ArticleImporter2.ConvertirFecha(headerFields(5))

                                'GENERAMOS EL ALBARÁN DE COMPRA
                                'TOMAMOS EL NUMERO DE ALBARAN DEL PROVEEDOR
                                supplierNoteNumber = headerFields(3)

                                'buscamos el número para el albarán
                                noteNumber = numberFinder.SiguienteNumero(serie, "")

                                ' SiguienteNumero returns 0 when no number can be given; as the
                                ' report text states, either the limit was reached or existing
                                ' notes would be overwritten. The file then fails as a whole.
                                If noteNumber = 0 Then
                                    If report Then reportText &= String.Format("IMPOSIBLE CREAR EL ALBARÁN DE COMPRA {0}: NO ES POSIBLE PUES O SE HA LLEGADO AL LÍMITE O SE SOBREESCRIBIRÍAN ALBARANES >>> {1}", supplierNoteNumber, line) & vbNewLine
                                    noteFailed = True
                                    Exit For
                                End If

                                'CREAMOS LA TABLA DE ALBARANES DE COMPRA
                                note.Nuevo(serie, noteNumber)

                                note.Cabecera.Cod_Proveedor = supplierCode                       'GUARDAMOS EL CODIGO DE PROVEEDOR
                                note.Cabecera.Fecha_Albaran = noteDate                           'GUARDAMOS LA FECHA DEL ALBARÁN
                                ' Both the note date and the delivery date take the header date.
                                ' Tipo_Albaran 1 and IVA_Exento False are the same for every
                                ' imported note.
                                note.Cabecera.Fecha_Entrega = noteDate
                                note.Cabecera.Cod_Alba_Proveedor = supplierNoteNumber            'GUARDAMOS EL Nº DE ALBARÁN DEL PROVEEDOR
                                note.Cabecera.Cod_Almacen = warehouseCode                        'GUARDAMOS EL CODIGO DEL ALMACÉN
                                note.Cabecera.Tipo_Albaran = 1                                   'GUARDAMOS EL TIPO DE ALBARÁN
                                note.Cabecera.IVA_Exento = False
                                note.RellenaNulosCabecera()

                                'SI SE PRODUCE ERROR DE VALIDACIÓN, TERMINA Y NO GRABA EL ALBARÁN
                                validationErrors = note.ListaErroresValidacion()
                                ' The header is validated before any line is read. Failing this
                                ' check fails the file, so none of its lines are added.
                                If validationErrors <> "" Then
                                    If report Then reportText &= String.Format("EL ALBARÁN DE COMPRA {0} TIENE LOS SIGUIENTES ERRORES DE VALIDACIÓN: {1} >>> {2}", supplierNoteNumber, validationErrors, line) & vbNewLine
                                    noteFailed = True
                                    Exit For
                                End If
                                ' lineNumber restarts at 0 for each header. If a file has a second
                                ' C line, Nuevo is called again with a new number from
                                ' SiguienteNumero and the numbering restarts. Since Grabar runs
                                ' only after the loop, only the last header's note can be saved.
                                lineNumber = 0
                                headerFound = True
                            End If 'FIN SI ES UNA CABECERA

                            ' L lines that come before an accepted C header are ignored without a
                            ' report entry.
                            If recordType = "L" AndAlso headerFound Then

                                'CARGAMOS LOS DATOS DE LA LÍNEA
                                For fieldIndex = 1 To lineFieldCount
                                    ' Line records are padded up to column 91 before their nine
                                    ' fields are cut.
                                    lineFields(fieldIndex) = line.PadRight(lineEnd(lineFieldCount)).Substring(lineStart(fieldIndex) - 1, lineEnd(fieldIndex) - lineStart(fieldIndex) + 1)
                                Next

                                'COMPROBAMOS EL CODIGO DE ARTICULO
                                If Not zRutinas.IsNumericoPuro(lineFields(2)) Then
                                    If report Then reportText &= String.Format("EL CÓDIGO {0} NO ES UN NÚMERO ENTERO >>> {1}", lineFields(2), line) & vbNewLine
                                    Continue For
                                End If
                                lineFields(2) = lineFields(2).TrimStart({"0"c})
                                If Not zDecimales.TryParseRenverel(lineFields(2), articleCode) Then
                                    If report Then reportText &= String.Format("EL CÓDIGO DEL ARTÍCULO {0} NO ES VÁLIDO >>> {1}", lineFields(2), line) & vbNewLine
                                    Continue For
                                End If
                                If articleCode <= 0 Then
                                    If report Then reportText &= String.Format("EL CÓDIGO DEL ARTÍCULO {0} DEBE SER MAYOR QUE CERO >>> {1}", articleCode, line) & vbNewLine
                                    Continue For
                                End If

                                'COMPROBAMOS QUE EL ARTICULO ESTA EN LA BASE DE DATOS
                                If Not article.Leer(articleCode) Then
                                    If report Then reportText &= String.Format("EL ARTÍCULO {0} NO EXISTE EN LA BASE DE DATOS >>> {1}", articleCode, line) & vbNewLine
                                    Continue For
                                End If
                                ' Only existing articles flagged Es_Inventariable are accepted.
                                ' ImportArticles sets this flag on every article it saves.
                                If Not article.Article.Es_Inventariable Then
                                    If report Then reportText &= String.Format("EL ARTÍCULO {0} NO ES INVENTARIABLE >>> {1}", articleCode, line) & vbNewLine
                                    Continue For
                                End If

                                'COMPROBAMOS LAS UNIDADES DE ARTICULO
                                If lineFields(4).Substring(0, 1) = "-" Then
                                    sign = -1
                                Else
                                    sign = 1
                                End If
                                ' The first character of the nine-character units field is always
                                ' treated as a sign position and is dropped, even when it is not
                                ' "-". "-00001500" gives sign -1 and the digits "00001500", so
                                ' units = -1 × 1.500 = -1.5, while "+00001500" gives 1.5. If that
                                ' position holds a digit, the digit is lost.
                                unitsText = lineFields(4).Substring(1, lineFields(4).Length - 1)
                                If Not zRutinas.IsNumericoPuro(unitsText) Then
                                    If report Then reportText &= String.Format("EL CAMPO 'UNIDADES' {0} NO ES CORRECTO >>> {1}", lineFields(4), line) & vbNewLine
                                    Continue For
                                End If
                                units = UnidadesDigitos(unitsText)
                                units = sign * units

                                'COMPROBAMOS EL IMPORTE UNITARIO
                                If Not zRutinas.IsNumericoPuro(lineFields(6)) Then
                                    If report Then reportText &= String.Format("EL CAMPO 'IMPORTE UNITARIO' {0} NO ES CORRECTO >>> {1}", lineFields(6), line) & vbNewLine
                                    Continue For
                                End If
                                ' Unlike the article and offer prices, this ten-digit field
                                ' reaches ImportePrecioDigitos unaltered, with its leading zeros,
                                ' so "0000012500" becomes 1.25.
                                unitPrice = ImportePrecioDigitos(lineFields(6))

                                'COMPROBAMOS EL TIPO DE IVA'S
                                If lineFields(8) <> "N" And lineFields(8) <> "R" And lineFields(8) <> "S" And lineFields(8) <> "E" Then
                                    If report Then reportText &= String.Format("EL CAMPO DE IVA: {0} TIENE FORMATO >>> {1}", lineFields(8), line) & vbNewLine
                                    Continue For
                                End If

                                ' Each letter gives both the code and the percentage that were
                                ' looked up in the Iva table before any file was read.
                                Select Case lineFields(8)
                                    Case "N"
                                        vatCode = normalVatCode
                                        vatPct = normalVatPct
                                    Case "R"
                                        vatCode = reducedVatCode
                                        vatPct = reducedVatPct
                                    Case "S"
                                        vatCode = superReducedVatCode
                                        vatPct = superReducedVatPct
                                    Case "E"
                                        vatCode = exemptVatCode
                                        vatPct = exemptVatPct
                                End Select

                                'GENERACIÓN DE LA LÍNEA DE ALBARÁN
                                articleDescription = lineFields(5)
                                ' The row is created from the note's Lin(1) table and added to it
                                ' only after every field is set. Codigo is taken from the header
                                ' that Nuevo created for this note.
                                noteLine = CType(note.Lin(1).NewRow, DsAlbaranesC.AlbaranesC_LineasRow)

                                noteLine.Serie_Albaran = serie                               'SERIE DEL ALBARÁN
                                noteLine.Codigo = note.Cabecera.Codigo                            'NUMERO DEL ALBARÁN
                                ' lineNumber counts only accepted lines, so rejected L lines leave
                                ' no gaps. The stored lines are numbered 1, 2 and 3 even when the
                                ' file's second L line was rejected between them.
                                lineNumber += 1
                                noteLine.Linea = Convert.ToInt32(lineNumber)                 'LINEA DEL ALBARÁN
                                noteLine.Cod_Articulo = articleCode
                                noteLine.Descripcion_Articulo = articleDescription           'DESCRIPCION DEL ARTICULO
                                ' Units pass through zDecimales.FUdsAlmacen before they are
                                ' stored. Price, VAT code and rate are stored as read, with no
                                ' discount, no free units and a coefficient of 1.
                                storeUnits = zDecimales.FUdsAlmacen(units)
                                noteLine.Uds = storeUnits
                                noteLine.Precio = unitPrice
                                noteLine.Dto = 0                                             'EL DTO.
                                noteLine.Cod_IVA = vatCode                                   'CODIGO DEL IVA
                                noteLine.Por_IVA = vatPct                                    'PORCENTAJE DEL IVA
                                noteLine.Uds_Regaladas = 0                                   'SIN UDS. REGALADAS
                                noteLine.Coeficiente = 1
                                noteLine.Indice_Coeficiente = 1
                                noteLine.Cod_Almacen = warehouseCode
                                note.Lin(1).Rows.Add(noteLine)

                            End If  'FIN SI ES UNA LÍNEA DE ARTÍCULO

                            ' A P record ends the reading of the file, and later lines, including
                            ' another C header, are ignored. lineIndex then stays on the P line.
                            If recordType = "P" Then
                                Exit For
                            End If  'FIN SI ES UNA LÍNEA DE PIE

                        End If

                    End If

                Next

                ' The note is saved only if a header was accepted and no header step failed.
                ' Rejected L lines do not block the save, so a note can be saved with fewer lines
                ' than the file had.
                If Not noteFailed AndAlso headerFound Then

                    'PROCESAMOS EL ALBARÁN GENERADO
                    validationErrors = note.ListaErroresValidacion()
                    If validationErrors <> "" Then
                        If report Then
                            ' When the line loop runs to its end, lineIndex is one past the last
                            ' element, for example 10 for a file split into 10 elements. Math.Min
                            ' brings it back to 9 so that the last line is quoted. After a P
                            ' record, lineIndex already points at the P line.
                            reportText &= String.Format("INTENTANDO CREAR EL ALBARÁN {0} SE HAN PRODUCIDO LOS SIGUIENTES ERRORES DE VALIDACIÓN: {1} >>> {2}", supplierNoteNumber, validationErrors, lines(Math.Min(lineIndex, lines.GetUpperBound(0)))) & vbNewLine
                        End If
                        ' Continue For also skips the rename below. A file whose finished note
                        ' fails validation keeps its original name and is read again, with new
                        ' note numbers, on the next call.
                        Continue For
                    End If

                    'GRABAMOS LOS DATOS
                    If Not note.Grabar(False, True, True, True) Then
                        ' A failed save is reported, and unlike the validation failure above, the
                        ' file is still renamed.
                        If report Then
                            reportText &= String.Format("INTENTANDO GRABAR EL ALBARÁN {0} SE HAN PRODUCIDO LOS SIGUIENTES ERRORES DE VALIDACIÓN: {1} >>> {2}", supplierNoteNumber, validationErrors, lines(Math.Min(lineIndex, lines.GetUpperBound(0)))) & vbNewLine
                        End If
                        noteFailed = True
                    End If

                End If

                ' The "z" prefix takes the file out of the "v" plus fileCode pattern. This also
                ' happens after a failed header date, number or save, so such files are not read
                ' again.
                My.Computer.FileSystem.RenameFile(fileName, "z" & My.Computer.FileSystem.GetName(fileName))

            Next

            If report Then
                ' This write passes append False, so it replaces whatever an earlier import wrote
                ' to the same report file.
                My.Computer.FileSystem.WriteAllText(reportFile, reportText, False)
            End If

        End If

    End Sub

    ''' <summary>
    ''' Amount of a digits-only price field with four implied decimals: "98750" is 9.8750.
    ''' </summary>
    Private Shared Function ImportePrecioDigitos(ByVal digitos As String) As Decimal
        ' ImportArticles and ImportOffers pass the ten price digits with their leading zeros
        ' removed, while ImportPurchaseDeliveryNotes passes them unchanged.
        Return zDecimales.CDecRenverel(digitos, 0) / 10000
    End Function

    ''' <summary>
    ''' Quantity of a digits-only units field with three implied decimals: "00001500" is 1.500.
    ''' </summary>
    Private Shared Function UnidadesDigitos(ByVal digitos As String) As Decimal
        ' Called only from the purchase note import, with the eight digits that follow the sign
        ' position of the units field. The sign is applied by the caller.
        Return zDecimales.CDecRenverel(digitos, 0) / 1000
    End Function

End Class
