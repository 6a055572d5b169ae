' Imports fixed-width text files into four kinds of record: articles, alternative codes, offers
' and purchase delivery notes. There is one public method per file type, and each one is driven by
' the same DTTeldalinRow settings row. Every method reads its input as code page 1252, splits it
' on CR LF and cuts each line into fields by 1-based, inclusive start and end columns. Each line
' then runs through a nested chain of checks; when reporting is on, the first check that fails
' adds one line to a report string and the input line is dropped. Lines that pass are saved
' through the maintenance objects, and the Progress event is raised as each record is about to be
' created. The accumulated report is appended to FicheroRapport at each early exit and once more
' at the end of the method.
Imports System.Collections.ObjectModel

Partial Public Class ImportProcessor2

#Region "PROGRESO"

  ''' <summary>
  ''' Signature for Progress listeners. The single argument is an upper-case Spanish status line
  ''' that names the article, article code or delivery note being processed.
  ''' </summary>
  Public Delegate Sub ProgressHandler(message As String)

  ''' <summary>
  ''' RaiseEvent runs handlers synchronously on the importing thread, so a handler that blocks also
  ''' holds up the import.
  ''' </summary>
  Public Event Progress As ProgressHandler

#End Region

  ''' <summary>
  ''' Creates or updates articles from the fixed-width articles file. Several preconditions are
  ''' checked, in order, before the file is read: the default subfamily must exist, the default
  ''' department must exist, and each of the four configured VAT rates must match a row of the Iva
  ''' table. Any failure writes the report, if enabled, and returns without touching articles. After
  ''' that, each valid line either creates a new article or, when SobreArticulos is set, overwrites
  ''' an existing one.
  ''' </summary>
  Public Sub ImportArticles(row As CapaDatos.DsImportaciones.DTTeldalinRow)

    Dim report As String = ""
    ' When this is False, nothing is written to reportFile, but lines are still validated and
    ' saved in the same way.
    Dim writeReport As Boolean = row.Rapport
    Dim reportFile As String = row.FicheroRapport

    Dim articlesFile As String = row.FicheroArticulos
    ' Used only for lines that are exactly 105 characters long, because those lines stop before
    ' the family columns.
    Dim defaultFamily As Decimal = row.ArtFamilia
    Dim subfamily As Decimal = row.ArtSubfamilia
    Dim department As Decimal = row.ArtDepartamento
    Dim overwriteArticles As Boolean = row.SobreArticulos
    ' The four VAT percentages are looked up in the Iva table below and turned into VAT codes. The
    ' letters N, R, L and E in column 58 choose among those codes.
    Dim vatNormal As Decimal = row.IvaN
    Dim vatReduced As Decimal = row.IvaR
    Dim vatLow As Decimal = row.IvaL
    Dim vatExempt As Decimal = row.IvaE

    ' If the articles file is missing, the method returns silently, and not even the report
    ' heading is written.
    If My.Computer.FileSystem.FileExists(articlesFile) Then

      ' Index 0 is never used. Entries 1 to 5 say which of PVP1 to PVP5 may be overwritten on an
      ' existing article whose Libre1 flag is set.
      Dim updatePrice(0 To 5) As Boolean
      For i As Integer = 1 To 5
        updatePrice(i) = False
      Next
      ' The setting is scanned for the digits 1 to 5 anywhere in the string. A value such as "135"
      ' enables PVP1, PVP3 and PVP5 and leaves PVP2 and PVP4 untouched.
      Dim pricesSetting As String = AppConfig.ConfigAlbaranes.atct
      If pricesSetting.IndexOf("1") >= 0 Then updatePrice(1) = True
      If pricesSetting.IndexOf("2") >= 0 Then updatePrice(2) = True
      If pricesSetting.IndexOf("3") >= 0 Then updatePrice(3) = True
      If pricesSetting.IndexOf("4") >= 0 Then updatePrice(4) = True
      If pricesSetting.IndexOf("5") >= 0 Then updatePrice(5) = True

      ' This adapter is used for the single Iva load below. The four rate lookups then work on the
      ' in-memory vatTable.
      Dim vatAdapter As New CapaUtil.zTableAdapter
      Dim vatTable As CapaDatos.DsIva.IvaDataTable
      vatTable = New CapaDatos.DsIva.IvaDataTable

      Dim vatRow As CapaDatos.DsIva.IvaRow

      Dim fileText As String
      Dim validationErrors As String
      Dim filter As String
      Dim vatCodeNormal As Decimal
      Dim vatCodeReduced As Decimal
      Dim vatCodeLow As Decimal
      Dim vatCodeExempt As Decimal

      ' One maintenance object is reused for every line of the file. Each line calls Leer or Nuevo
      ' on it before editing articles.Article.
      Dim articles As New ArticuloMantenimiento(False, False, True, False, False, False, False, False, False, False, False)
      If writeReport Then
        report &= "*ARTÍCULOS*" & vbCrLf
      End If
      ' Created once and reused for the family check on each line.
      Dim families As New FamilyLookup

      ' The subfamily and department are checked once, before anything else, because every
      ' imported article is given these same two values.
      If Not New SubfamilyLookup().Leer(subfamily) Then
        If writeReport Then
          report &= String.Format("LA SUBFAMILIA ESPECIFICADA POR DEFECTO: {0} NO EXISTE.", subfamily) & vbCrLf
          My.Computer.FileSystem.WriteAllText(reportFile, report, True)
        End If
        Exit Sub
      End If

      If Not New DepartmentLookup(False, False).Leer(department) Then
        If writeReport Then
          report &= String.Format("EL DEPARTAMENTO ESPECIFICADO POR DEFECTO: {0} NO EXISTE.", department) & vbCrLf
          My.Computer.FileSystem.WriteAllText(reportFile, report, True)
        End If
        Exit Sub
      End If

      ' Loads Iva rows ordered by Codigo in one call. The four lookups below then filter that
      ' table in memory with DataTable.Select.
      vatAdapter.Fill(vatTable, "*", "Iva", "", "Codigo", False, True, "")

      ' The decimal rate is concatenated into a quoted filter, so a rate of 21 gives Iva='21'.
      ' Only the first matching row is used, and its Codigo becomes the VAT code for the letter N.
      filter = "Iva='" & vatNormal & "'"
      vatRow = Nothing
      For Each item As DataRow In vatTable.Select(filter)
        vatRow = CType(item, CapaDatos.DsIva.IvaRow)
        Exit For
      Next
      ' If any one of the four rates is missing, the whole import stops with the same generic
      ' message, before the articles file is even opened.
      If Not vatRow Is Nothing Then
        vatCodeNormal = vatRow.Codigo
      Else
        If writeReport Then
          report &= String.Format("ALGUNO DE LOS IVA'S NECESARIOS NO EXISTE EN LA TABLA DE IVA.") & vbCrLf
          My.Computer.FileSystem.WriteAllText(reportFile, report, True)
        End If
        Exit Sub
      End If

      ' Same first-match lookup, this time for the reduced rate, which is used for the letter R.
      filter = "Iva='" & vatReduced & "'"
      vatRow = Nothing
      For Each item As DataRow In vatTable.Select(filter)
        vatRow = CType(item, CapaDatos.DsIva.IvaRow)
        Exit For
      Next
      If Not vatRow Is Nothing Then
        vatCodeReduced = vatRow.Codigo
      Else
        If writeReport Then
          report &= String.Format("ALGUNO DE LOS IVA'S NECESARIOS NO EXISTE EN LA TABLA DE IVA.") & vbCrLf
          My.Computer.FileSystem.WriteAllText(reportFile, report, True)
        End If
        Exit Sub
      End If

      ' Same lookup for the rate used with the letter L.
      filter = "Iva='" & vatLow & "'"
      vatRow = Nothing
      For Each item As DataRow In vatTable.Select(filter)
        vatRow = CType(item, CapaDatos.DsIva.IvaRow)
        Exit For
      Next
      If Not vatRow Is Nothing Then
        vatCodeLow = vatRow.Codigo
      Else
        If writeReport Then
          report &= String.Format("ALGUNO DE LOS IVA'S NECESARIOS NO EXISTE EN LA TABLA DE IVA.") & vbCrLf
          My.Computer.FileSystem.WriteAllText(reportFile, report, True)
        End If
        Exit Sub
      End If

      ' Same lookup for the exempt rate, which is used with the letter E.
      filter = "Iva='" & vatExempt & "'"
      vatRow = Nothing
      For Each item As DataRow In vatTable.Select(filter)
        vatRow = CType(item, CapaDatos.DsIva.IvaRow)
        Exit For
      Next
      If Not vatRow Is Nothing Then
        vatCodeExempt = vatRow.Codigo
      Else
        If writeReport Then
          report &= String.Format("ALGUNO DE LOS IVA'S NECESARIOS NO EXISTE EN LA TABLA DE IVA.") & vbCrLf
          My.Computer.FileSystem.WriteAllText(reportFile, report, True)
        End If
        Exit Sub
      End If

      Try
        ' Reads the whole file as Windows-1252 text. Any exception is reported as a file that is
        ' too large or invalid, and the import ends without processing a single line.
        fileText = CapaUtil.zClsAplicacion.FileSystemVB6.ReadAllTextVB6(articlesFile, 1252)
      Catch ex As Exception
        If writeReport Then
          report &= String.Format("EL FICHERO DE ARTÍCULOS: {0} ES DEMASIADO GRANDE O ERRÓNEO.", articlesFile) & vbCrLf
          My.Computer.FileSystem.WriteAllText(reportFile, report, True)
        End If
        Exit Sub
      End Try

      ' The arrays have 16 slots so that fields can be addressed by their 1-based numbers 1 to 15.
      ' Slot 0 is never filled.
      Dim fieldStart(0 To 15) As Integer
      Dim fieldEnd(0 To 15) As Integer
      Dim fields(0 To 15) As String

      ' CODIGO
      fieldStart(1) = 1
      ' Columns are 1-based and inclusive. Field 1 covers columns 1 to 8, which is 8 characters,
      ' and is cut with Substring(0, 8).
      fieldEnd(1) = 8
      ' DESCRIPCION
      fieldStart(2) = 9
      fieldEnd(2) = 48
      ' CENTRAL
      fieldStart(3) = 49
      fieldEnd(3) = 52
      ' NACIONAL
      fieldStart(4) = 53
      fieldEnd(4) = 56
      ' BALEAR CANARIAS
      fieldStart(5) = 57
      fieldEnd(5) = 57
      ' CÓDIGO DE IVA
      fieldStart(6) = 58
      ' The VAT letter is a single character at column 58 and is compared exactly against "N",
      ' "R", "L" and "E".
      fieldEnd(6) = 58
      fieldStart(7) = 59
      fieldEnd(7) = 66
      ' PRECIO COSTE
      fieldStart(8) = 67
      fieldEnd(8) = 73
      ' MARGEN
      fieldStart(9) = 74
      fieldEnd(9) = 80
      ' PRECIO VENTA
      fieldStart(10) = 81
      fieldEnd(10) = 87
      ' FECHA
      fieldStart(11) = 88
      fieldEnd(11) = 95
      ' MARGEN
      fieldStart(12) = 96
      fieldEnd(12) = 103
      ' AFECTA STOCKS
      fieldStart(13) = 104
      fieldEnd(13) = 104
      ' DESCATALOGADO
      fieldStart(14) = 105
      fieldEnd(14) = 105
      ' CODIGO DE FAMILIA
      fieldStart(15) = 106
      ' The family code takes three digits, in columns 106 to 108.
      fieldEnd(15) = 108

      ' lastField marks the family field. It is handled separately from the fixed fields 1 to 14
      ' because it may be absent from the line.
      Dim lastField As Integer = 15

      Dim lines() As String
      ' Records are separated by CR LF pairs, and each record becomes one element of the array.
      lines = Split(fileText, vbCrLf)
      For i As Integer = 0 To lines.GetUpperBound(0)
        ' The minimum length is fieldEnd(14) = 105 characters. Lines of exactly 105 characters
        ' have no family columns and take the default family below.
        If lines(i).Length >= fieldEnd(lastField - 1) Then
          ' A line of at least 105 characters that is nothing but whitespace is skipped without a
          ' report entry.
          Dim trimmedLine As String = lines(i).Trim()
          If trimmedLine <> "" Then

            ' Fields 1 to 14 are cut without trimming. As a result, the description keeps its
            ' padding to 40 characters, and the numeric checks see the raw columns.
            For j As Integer = 1 To lastField - 1
              fields(j) = lines(i).Substring(fieldStart(j) - 1, fieldEnd(j) - fieldStart(j) + 1)
            Next

            ' A 105-character line gets the default family padded to three digits, so 7 becomes
            ' "007". It then goes through the same numeric and greater-than-zero checks as a
            ' family read from the file.
            If lines(i).Length = 105 Then
              fields(lastField) = defaultFamily.ToString.PadLeft(3, "0"c)
            Else
              ' Longer lines are padded to 108 characters before cutting, so a line of 106 or 107
              ' characters does not throw. The family positions it lacks become spaces.
              fields(lastField) = lines(i).PadRight(fieldEnd(lastField)).Substring(fieldStart(lastField) - 1, fieldEnd(lastField) - fieldStart(lastField) + 1)
            End If

            ' From here on, each check either records one report line and drops the input line, or
            ' nests the next check in its Else branch. Only a line that passes every check reaches
            ' the save.
            If Not CapaUtil.zRutinas.IsNumericoPuro(fields(1)) Then
              If writeReport Then
                report &= String.Format("EL CÓDIGO {0} NO ES UN NÚMERO ENTERO >>> {1}", fields(1), trimmedLine) & vbCrLf
              End If

            Else
              Dim articleCode As Decimal
              ' Passing the digit test is not enough. The text must also parse, and the parsed
              ' code must be greater than zero.
              If Not CapaUtil.zDecimales.TryParseRenverel(fields(1), articleCode) Then
                If writeReport Then
                  report &= String.Format("EL CÓDIGO {0} NO ES VÁLIDO >>> {1}", fields(1), trimmedLine) & vbCrLf
                End If

              Else
                If articleCode <= 0 Then
                  If writeReport Then
                    report &= String.Format("EL CÓDIGO {0} DEBE SER MAYOR QUE CERO >>> {1}", fields(1), trimmedLine) & vbCrLf
                  End If

                Else

                  Dim description As String = fields(2)
                  Dim vatCode As Decimal
                  ' Column 58 chooses one of the four VAT codes resolved earlier. Any other
                  ' character, a space included, is reported, and Continue For moves straight on
                  ' to the next line of the file.
                  Select Case fields(6)
                    Case "N"
                      vatCode = vatCodeNormal

                    Case "R"
                      vatCode = vatCodeReduced

                    Case "L"
                      vatCode = vatCodeLow

                    Case "E"
                      vatCode = vatCodeExempt

                    Case Else
                      If writeReport Then
                        report &= String.Format("CÓDIGO DE IVA INVÁLIDO: {0} >>> {1}", fields(6), trimmedLine) & vbCrLf
                      End If

                      Continue For

                  End Select

                  If Not CapaUtil.zRutinas.IsNumericoPuro(fields(8)) Then
                    If writeReport Then
                      report &= String.Format("EL CAMPO DE PRECIO DE COSTE ({0}) NO TIENE UN FORMATO VÁLIDO >>> {1}", fields(8), trimmedLine) & vbCrLf
                    End If

                  Else
                    ' The cost price is converted from its digit string by
                    ' GalnetorImporter.PrecioDesdeDigitos, but only after the digit test has
                    ' passed.
                    Dim costPrice As Decimal = GalnetorImporter.PrecioDesdeDigitos(fields(8))

                    If Not CapaUtil.zRutinas.IsNumericoPuro(fields(10)) Then
                      If writeReport Then
                        report &= String.Format("EL CAMPO DE PRECIO DE VENTA ({0}) NO TIENE UN FORMATO VÁLIDO >>> {1}", fields(10), trimmedLine) & vbCrLf
                      End If

                    Else
                      ' The sale price goes through the same digit test and conversion. This
                      ' single value feeds all five price levels below.
                      Dim salePrice As Decimal = GalnetorImporter.PrecioDesdeDigitos(fields(10))

                      If Not CapaUtil.zRutinas.IsNumericoPuro(fields(15)) Then
                        If writeReport Then
                          report &= String.Format("EL CÓDIGO DE FAMILIA {0} NO ES UN NÚMERO ENTERO >>> {1}", fields(15), trimmedLine) & vbCrLf
                        End If

                      Else
                        Dim familyCode As Decimal
                        If Not CapaUtil.zDecimales.TryParseRenverel(fields(15), familyCode) Then
                          If writeReport Then
                            report &= String.Format("EL CÓDIGO DE FAMILIA {0} NO ES VÁLIDO >>> {1}", fields(15), trimmedLine) & vbCrLf
                          End If

                        Else
                          ' The family is checked in three steps: it must be all digits, it must
                          ' parse, and it must be greater than zero. Only then is it looked up.
                          If familyCode <= 0 Then
                            If writeReport Then
                              report &= String.Format("EL CÓDIGO DE FAMILIA {0} DEBE SER MAYOR QUE CERO >>> {1}", fields(15), trimmedLine) & vbCrLf
                            End If

                          Else
                            ' An unknown family writes the report to disk at once and then clears
                            ' it. Because of that, the final append at the end of the method does
                            ' not write these lines a second time.
                            If Not families.Leer(familyCode) Then
                              If writeReport Then
                                report &= String.Format("LA FAMILIA {0} NO EXISTE >>> {1}", familyCode, trimmedLine) & vbCrLf
                                My.Computer.FileSystem.WriteAllText(reportFile, report, True)
                                report = ""
                              End If

                            Else

                              ' Progress is raised for every line that gets this far, whether the
                              ' article is then created, overwritten or refused.
                              RaiseEvent Progress("CREANDO ARTÍCULO: " & articleCode)
                              ' Leer returns True when the article exists. Only in that case does
                              ' SobreArticulos decide between overwriting the article and
                              ' reporting it as refused.
                              If articles.Leer(articleCode) Then
                                If overwriteArticles Then
                                  ' The modification date is set to today at midnight, with no
                                  ' time part.
                                  articles.Article.FechaUltimaModificacion = New DateTime(Date.Today.Year, Date.Today.Month, Date.Today.Day, 0, 0, 0)

                                  ' These comparisons must run before the PVP fields are
                                  ' reassigned below. Each flag is set only when the incoming sale
                                  ' price differs from the stored one. For example, a stored PVP1
                                  ' of 10.00 and a file price of 12.00 mark both the article and
                                  ' its first price label as changed.
                                  If salePrice <> articles.Article.PVP1 Then
                                    articles.Article.ArticuloModificado = True
                                    articles.Article.Es_Modificado_Etiquetas = True
                                  End If

                                  If salePrice <> articles.Article.PVP1 Then articles.Article.Es_Modificado_Etiquetas_PrecioDto_1 = True
                                  If salePrice <> articles.Article.PVP2 Then articles.Article.Es_Modificado_Etiquetas_PrecioDto_2 = True
                                  If salePrice <> articles.Article.PVP3 Then articles.Article.Es_Modificado_Etiquetas_PrecioDto_3 = True
                                  If salePrice <> articles.Article.PVP4 Then articles.Article.Es_Modificado_Etiquetas_PrecioDto_4 = True
                                  If salePrice <> articles.Article.PVP5 Then articles.Article.Es_Modificado_Etiquetas_PrecioDto_5 = True

                                  articles.Article.CodFamilia = familyCode
                                  articles.Article.CodSubfamilia = subfamily
                                  ' On existing articles, the department is overwritten only when
                                  ' AppConfig.elr.atcu is False. New articles always receive it.
                                  If Not AppConfig.elr.atcu Then
                                    articles.Article.Cod_Depto_Venta = department
                                  End If
                                  articles.Article.Descripcion = description
                                  ' The purchase VAT code and the sale VAT code are both set to
                                  ' the same code.
                                  articles.Article.Cod_IVA_Compra = vatCode
                                  articles.Article.Codigo_IVA_Venta = vatCode
                                  articles.Article.UPC = costPrice
                                  ' When Libre1 is True, only the price levels enabled by the atct
                                  ' setting get the file's sale price. Otherwise all five levels
                                  ' get it.
                                  If articles.Article.Libre1 = True Then
                                    If updatePrice(1) Then articles.Article.PVP1 = salePrice
                                    If updatePrice(2) Then articles.Article.PVP2 = salePrice
                                    If updatePrice(3) Then articles.Article.PVP3 = salePrice
                                    If updatePrice(4) Then articles.Article.PVP4 = salePrice
                                    If updatePrice(5) Then articles.Article.PVP5 = salePrice
                                  Else
                                    articles.Article.PVP1 = salePrice
                                    articles.Article.PVP2 = salePrice
                                    articles.Article.PVP3 = salePrice
                                    articles.Article.PVP4 = salePrice
                                    articles.Article.PVP5 = salePrice
                                  End If
                                  ' These four flags are set to True on every imported article,
                                  ' whether it is overwritten or new.
                                  articles.Article.Es_Inventariable = True
                                  articles.Article.Es_Vendible = True
                                  articles.Article.Es_Articulo_Vendible_TPV = True
                                  articles.Article.Emitir_Etiqueta = True
                                  ' The ticket text and the display text both reuse the padded
                                  ' 40-character description from the file.
                                  articles.Article.Descripcion_Ticket = description
                                  articles.Article.Descripcion_Display = description

                                  ' Null header columns are filled before validation. An error
                                  ' list of zero length is the only case that goes on to the save.
                                  articles.RellenaNulosCabecera()
                                  validationErrors = articles.ListaErroresValidacion()
                                  If validationErrors.Length = 0 Then
                                    ' The cost price is also written to the first row of the
                                    ' coefficient table in Lin(3), so that row must exist at this
                                    ' point. This happens only after validation has passed, right
                                    ' before Grabar.
                                    CType(articles.Lin(3).Rows(0), CapaDatos.DsArticulos.Articulos_CoeficientesRow).UPC = costPrice
                                    ' A failed save is reported but does not stop the loop, so
                                    ' later lines are still imported.
                                    If Not articles.Grabar(False, True, True, True) Then
                                      If writeReport Then
                                        report &= String.Format("AL INTENTAR GRABAR EL ARTÍCULO {0}, SE HA PRODUCIDO UN ERROR >>> {1}", articleCode, trimmedLine) & vbCrLf
                                      End If
                                    End If

                                  Else
                                    If writeReport Then
                                      report &= String.Format("EL ARTÍCULO {0} TIENE LOS SIGUIENTES ERRORES DE VALIDACIÓN: {1} >>> {2}", articleCode, validationErrors, trimmedLine) & vbCrLf
                                    End If
                                  End If
                                Else
                                  ' The article exists and overwriting is not allowed, so the only
                                  ' effect is a report line and the article is left unchanged.
                                  If writeReport Then
                                    report &= String.Format("EL ARTÍCULO {0} YA EXISTE Y NO SE HA AUTORIZADO SU SOBREESCRITURA >>> {1}", articleCode, trimmedLine) & vbCrLf
                                  End If
                                End If

                              Else
                                ' New-article path. Every label-change flag is set
                                ' unconditionally, because there is no stored price to compare
                                ' against. All five price levels get the sale price regardless of
                                ' the atct setting.
                                articles.Nuevo(articleCode)
                                articles.Article.FechaUltimaModificacion = New DateTime(Date.Today.Year, Date.Today.Month, Date.Today.Day, 0, 0, 0)

                                articles.Article.ArticuloModificado = True
                                articles.Article.Es_Modificado_Etiquetas = True
                                articles.Article.Es_Modificado_Etiquetas_PrecioDto_1 = True
                                articles.Article.Es_Modificado_Etiquetas_PrecioDto_2 = True
                                articles.Article.Es_Modificado_Etiquetas_PrecioDto_3 = True
                                articles.Article.Es_Modificado_Etiquetas_PrecioDto_4 = True
                                articles.Article.Es_Modificado_Etiquetas_PrecioDto_5 = True
                                articles.Article.CodFamilia = familyCode
                                articles.Article.CodSubfamilia = subfamily
                                ' Unlike the overwrite path, a new article always receives the
                                ' default department, whatever AppConfig.elr.atcu says.
                                articles.Article.Cod_Depto_Venta = department
                                articles.Article.Descripcion = description
                                articles.Article.Cod_IVA_Compra = vatCode
                                articles.Article.Codigo_IVA_Venta = vatCode
                                articles.Article.UPC = costPrice
                                articles.Article.PVP1 = salePrice
                                articles.Article.PVP2 = salePrice
                                articles.Article.PVP3 = salePrice
                                articles.Article.PVP4 = salePrice
                                articles.Article.PVP5 = salePrice
                                articles.Article.Es_Inventariable = True
                                articles.Article.Es_Vendible = True
                                articles.Article.Es_Articulo_Vendible_TPV = True
                                articles.Article.Emitir_Etiqueta = True
                                articles.Article.Descripcion_Ticket = description
                                articles.Article.Descripcion_Display = description

                                ' Same fill, validate and save sequence as the overwrite branch
                                ' above.
                                articles.RellenaNulosCabecera()
                                validationErrors = articles.ListaErroresValidacion()
                                If validationErrors.Length = 0 Then
                                  ' As in the overwrite branch, the coefficient row is updated
                                  ' only once validation has passed.
                                  CType(articles.Lin(3).Rows(0), CapaDatos.DsArticulos.Articulos_CoeficientesRow).UPC = costPrice
                                  If Not articles.Grabar(False, True, True, True) Then
                                    If writeReport Then
                                      report &= String.Format("AL INTENTAR GRABAR EL ARTÍCULO {0}, SE HA PRODUCIDO UN ERROR >>> {1}", articleCode, trimmedLine) & vbCrLf
                                    End If
                                  End If

                                Else
                                  If writeReport Then
                                    report &= String.Format("EL ARTÍCULO {0} TIENE LOS SIGUIENTES ERRORES DE VALIDACIÓN: {1} >>> {2}", articleCode, validationErrors, trimmedLine) & vbCrLf
                                  End If
                                End If
                              End If
                            End If
                          End If
                        End If
                      End If
                    End If
                  End If
                End If
              End If
            End If
          End If

        Else
          If writeReport Then
            ' Any line shorter than 105 characters is reported here together with its full text.
            report &= String.Format("EN EL FICHERO DE ARTÍCULOS: LA LÍNEA {0} ES MÁS PEQUEÑA DE LO NECESARIO >>> ", lines(i)) & vbCrLf
          End If
        End If
      Next

      ' Final append of whatever report text remains. Earlier flushes cleared their own text, so
      ' nothing is written twice.
      If writeReport Then My.Computer.FileSystem.WriteAllText(reportFile, report, True)
    End If
  End Sub

  ''' <summary>
  ''' Adds alternative codes of Tipo 3 to existing articles from a fixed-width file. Each line names
  ''' a main article code and an alternative code. The alternative must differ from the main code,
  ''' must not itself be a main article code, and must not already exist as an alternative of Tipo 2
  ''' or 3 on any article. Each accepted code is appended as a new row of the article's Lin(5) table
  ''' and saved at once, which means one save per input line.
  ''' </summary>
  Public Sub ImportAlternativeCodes(row As CapaDatos.DsImportaciones.DTTeldalinRow)

    Dim report As String = ""
    Dim writeReport As Boolean = row.Rapport
    Dim reportFile As String = row.FicheroRapport

    Dim alternativesFile As String = row.FicheroAlternativos

    ' If the file is missing, the method returns silently.
    If My.Computer.FileSystem.FileExists(alternativesFile) Then

      Dim adapter As New CapaUtil.zTableAdapter
      Dim fieldStart(0 To 3) As Integer
      Dim fieldEnd(0 To 3) As Integer
      Dim fields(0 To 3) As String

      Dim articles As New ArticuloMantenimiento(False, False, True, False, True, False, False, False, False, False, False)
      ' Scratch table that is filled for the duplicate check of each line.
      Dim alternatives As New CapaDatos.DsArticulos.Articulos_AlternativosDataTable
      If writeReport Then
        report &= "*CÓDIGOS ALTERNATIVOS*" & vbCrLf
      End If

      Dim fileText As String
      Try
        ' Read as Windows-1252. Any exception is reported, and the method returns without
        ' processing any line.
        fileText = CapaUtil.zClsAplicacion.FileSystemVB6.ReadAllTextVB6(alternativesFile, 1252)
      Catch ex As Exception
        If writeReport Then
          report &= String.Format("EL FICHERO DE CÓDIGOS ALTERNATIVOS: {0} ES DEMASIADO GRANDE O ERRÓNEO.", alternativesFile) & vbCrLf
          My.Computer.FileSystem.WriteAllText(reportFile, report, True)
        End If
        Exit Sub
      End Try

      ' CODIGO
      fieldStart(1) = 1
      ' The alternative code takes columns 9 to 21, which is 13 characters. Unlike the articles
      ' import, the fields here are trimmed after cutting.
      fieldEnd(1) = 8
      ' CODIGO ALTERNATIVO
      fieldStart(2) = 9
      fieldEnd(2) = 21
      ' UNIDADES DE COMPRA
      fieldStart(3) = 22
      fieldEnd(3) = 30
      Dim lastField As Integer = 3

      Dim filter As String
      Dim lines() As String
      lines = Split(fileText, vbCrLf)
      For i As Integer = 0 To lines.GetUpperBound(0)
        ' The minimum length is fieldEnd(3) = 30, so all three fields must be present in full.
        If lines(i).Length >= fieldEnd(lastField) Then
          Dim trimmedLine As String = lines(i).Trim()
          If trimmedLine <> "" Then
            For j As Integer = 1 To lastField
              fields(j) = lines(i).Substring(fieldStart(j) - 1, fieldEnd(j) - fieldStart(j) + 1)
              fields(j) = fields(j).Trim()
            Next

            If Not CapaUtil.zRutinas.IsNumericoPuro(fields(1)) Then
              If writeReport Then
                report &= String.Format("EL CÓDIGO {0} NO ES UN NÚMERO ENTERO >>> {1}", fields(1), trimmedLine) & vbCrLf
              End If

            Else
              Dim text As String = fields(1)
              ' Leading zeros are stripped before parsing. The stripped text is what the report
              ' messages show, so "00001234" appears as 1234.
              text = text.TrimStart("0"c)
              Dim code As Decimal
              If Not CapaUtil.zDecimales.TryParseRenverel(text, code) Then
                If writeReport Then
                  report &= String.Format("EL CÓDIGO {0} NO ES VÁLIDO >>> {1}", text, trimmedLine) & vbCrLf
                End If

              Else
                ' The main code must be greater than zero before the alternative code is examined.
                If code <= 0 Then
                  If writeReport Then
                    report &= String.Format("EL CÓDIGO {0} DEBE SER MAYOR QUE CERO >>> {1}", text, trimmedLine) & vbCrLf
                  End If

                Else
                  If Not CapaUtil.zRutinas.IsNumericoPuro(fields(2)) Then
                    If writeReport Then
                      report &= String.Format("EL CÓDIGO ALTERNATIVO {0} NO ES UN NÚMERO ENTERO >>> {1}", fields(2), trimmedLine) & vbCrLf
                    End If

                  Else
                    ' The alternative code goes through the same steps: trim, digit test,
                    ' stripping of leading zeros and parsing.
                    text = fields(2)
                    text = text.TrimStart("0"c)
                    Dim altCode As Decimal
                    If Not CapaUtil.zDecimales.TryParseRenverel(text, altCode) Then
                      If writeReport Then
                        report &= String.Format("EL CÓDIGO ALTERNATIVO {0} NO ES VÁLIDO >>> {1}", text, trimmedLine) & vbCrLf
                      End If

                    Else
                      If code <= 0 Then
                        If writeReport Then
                          report &= String.Format("EL CÓDIGO ALTERNATIVO {0} DEBE SER MAYOR QUE CERO >>> {1}", text, trimmedLine) & vbCrLf
                        End If

                      Else
                        ' Rejects a line that maps an article to its own code. The codes are
                        ' compared as parsed numbers, so "0000000001234" and "00001234" count as
                        ' equal.
                        If altCode = code Then
                          If writeReport Then
                            report &= String.Format("EL CÓDIGO ALTERNATIVO {0} NO PUEDE SER IGUAL QUE EL CÓDIGO PRINCIPAL {1} >>> {2}", altCode, code, trimmedLine) & vbCrLf
                          End If

                        Else
                          ' This Leer call works only as a lookup. The main article is read again
                          ' further down, before the new row is added, so the object holds the
                          ' right article at save time.
                          If articles.Leer(altCode) Then
                            If writeReport Then
                              report &= String.Format("EL CÓDIGO ALTERNATIVO {0} NO PUEDE EXISTIR COMO CÓDIGO PRINCIPAL {1} >>> {2}", altCode, code, trimmedLine) & vbCrLf
                            End If

                          Else
                            ' Searches for the alternative code already in use as Tipo 2 or Tipo
                            ' 3. If any row comes back, the first one blocks the line.
                            filter = "Codigo_Alternativo='" & altCode & "' AND (Tipo=2 OR Tipo=3)"
                            adapter.Fill(alternatives, "*", "Articulos_Alternativos", filter, "", False, True, "")
                            Dim existing As CapaDatos.DsArticulos.Articulos_AlternativosRow
                            existing = Nothing
                            For Each item As DataRow In alternatives.Select()
                              existing = CType(item, CapaDatos.DsArticulos.Articulos_AlternativosRow)
                              Exit For
                            Next

                            If Not existing Is Nothing Then
                              If writeReport Then
                                report &= String.Format("EL CÓDIGO ALTERNATIVO {0} YA EXISTE COMO CÓDIGO ALTERNATIVO DE VENTA O COMPRA-VENTA EN UN ARTÍCULO >>> {1}", altCode, trimmedLine) & vbCrLf
                              End If

                            Else
                              RaiseEvent Progress("CREANDO CÓDIGO ALTERNATIVO DEL ARTÍCULO: " & code)

                              ' The main article must exist, and its alternatives live in Lin(5).
                              If articles.Leer(code) Then
                                Dim newRow As CapaDatos.DsArticulos.Articulos_AlternativosRow
                                ' The row is created from the article's own Lin(5) table, so it
                                ' carries that table's schema before its fields are set.
                                newRow = CType(articles.Lin(5).NewRow(), CapaDatos.DsArticulos.Articulos_AlternativosRow)
                                newRow.Codigo = code
                                Dim nextLine As Decimal
                                ' Line numbers continue from the highest existing Linea, so a
                                ' highest value of 7 gives 8. The result must not go above 99999.
                                nextLine = articles.Lineas_MaximoValorEntero(5, "Linea") + 1
                                If nextLine > 99999 Then
                                  If writeReport Then
                                    report &= String.Format("NO ES POSIBLE CREAR MÁS LÍNEAS DE CÓDIGOS ALTERNATIVOS, YA QUE SE EXCEDE DEL MÁXIMO DE 99999 >>> {0}", trimmedLine) & vbCrLf
                                  End If

                                Else
                                  newRow.Linea = nextLine
                                  ' Stored as the text of the parsed number, so leading zeros from
                                  ' the file are not kept.
                                  newRow.Codigo_Alternativo = altCode.ToString()
                                  ' Every imported alternative gets a supplier code of 0, one unit
                                  ' and Tipo 3.
                                  newRow.Codigo_Proveedor = 0
                                  newRow.Unidades = 1
                                  newRow.Tipo = 3

                                  articles.Lin(5).Rows.Add(newRow)

                                  ' The article is saved once per input line, so a failed save
                                  ' affects only the code on this line.
                                  If Not articles.Grabar(False, True, True, True) Then
                                    If writeReport Then
                                      report &= String.Format("SE HA PRODUCIDO UN ERROR AL GRABAR LA LÍNEA DE CÓDIGOS ALTERNATIVOS >>> {0}", trimmedLine) & vbCrLf
                                    End If
                                  End If
                                End If
                              Else
                                If writeReport Then
                                  report &= String.Format("EL ARTÍCULO CON CÓDIGO PRINCIPAL {0} NO EXISTE. IMPOSIBLE CREAR CÓDIGOS ALTERNATIVOS. >>> {1}", code, trimmedLine) & vbCrLf
                                End If
                              End If
                            End If
                          End If
                        End If
                      End If
                    End If
                  End If
                End If
              End If
            End If
          End If

        Else
          If writeReport Then
            ' Lines shorter than 30 characters are reported here together with their text.
            report &= String.Format("EN EL FICHERO DE CÓDIGOS ALTERNATIVOS: LA LÍNEA {0} ES MÁS PEQUEÑA DE LO NECESARIO >>> ", lines(i)) & vbCrLf
          End If
        End If
      Next

      ' Final append of the report for this file.
      If writeReport Then My.Computer.FileSystem.WriteAllText(reportFile, report, True)
    End If
  End Sub

  ''' <summary>
  ''' Sets a price offer on existing articles from a fixed-width offers file. Each line gives the
  ''' article code in columns 11 to 18, the start and end dates as yyyyMMdd in columns 35 to 50, and
  ''' the offer price in columns 59 to 66. The article is read, its offer dates, active offer type,
  ''' offer price and a zero discount are set, and it is saved immediately.
  ''' </summary>
  Public Sub ImportOffers(row As CapaDatos.DsImportaciones.DTTeldalinRow)

    Dim report As String = ""
    Dim writeReport As Boolean = row.Rapport
    Dim reportFile As String = row.FicheroRapport

    Dim offersFile As String = row.FicheroOfertas

    ' If the offers file is missing, the method returns silently.
    If My.Computer.FileSystem.FileExists(offersFile) Then

      Dim fieldStart(0 To 8) As Integer
      Dim fieldEnd(0 To 8) As Integer
      Dim fields(0 To 8) As String

      Dim articles As New ArticuloMantenimiento(False, False, True, False, True, False, False, False, False, False, False)
      If writeReport Then
        report &= "*OFERTAS*" & vbCrLf
      End If

      Dim fileText As String
      Try
        ' Read as Windows-1252. Any exception is reported, and the method returns without
        ' processing any line.
        fileText = CapaUtil.zClsAplicacion.FileSystemVB6.ReadAllTextVB6(offersFile, 1252)
      Catch ex As Exception
        If writeReport Then
          report &= String.Format("EL FICHERO DE OFERTAS: {0} ES DEMASIADO GRANDE O ERRÓNEO.", offersFile) & vbCrLf
          My.Computer.FileSystem.WriteAllText(reportFile, report, True)
        End If
        Exit Sub
      End Try

      ' CÓDIGO DE COMPRA
      fieldStart(1) = 1
      fieldEnd(1) = 10
      ' CÓDIGO DE ARTICULO
      fieldStart(2) = 11
      fieldEnd(2) = 18
      ' CÓDIGO DE LA OFERTA
      fieldStart(3) = 19
      fieldEnd(3) = 26
      ' MES DE INICIO DE CANTIDAD
      fieldStart(4) = 27
      fieldEnd(4) = 34
      ' FECHA INICIAL
      fieldStart(5) = 35
      fieldEnd(5) = 42
      ' FECHA FINAL
      fieldStart(6) = 43
      fieldEnd(6) = 50
      fieldStart(7) = 51
      fieldEnd(7) = 58
      ' PRECIO DE VENTA
      fieldStart(8) = 59
      fieldEnd(8) = 66

      Dim lastField As Integer = 8

      Dim lines() As String
      lines = Split(fileText, vbCrLf)
      For i As Integer = 0 To lines.GetUpperBound(0)
        ' The minimum length is fieldEnd(8) = 66 characters.
        If lines(i).Length >= fieldEnd(lastField) Then
          Dim trimmedLine As String = lines(i).Trim()
          If trimmedLine <> "" Then
            ' Offer fields are not trimmed. The date fields reach EsFechaValida as the raw eight
            ' columns.
            For j As Integer = 1 To lastField
              fields(j) = lines(i).Substring(fieldStart(j) - 1, fieldEnd(j) - fieldStart(j) + 1)
            Next

            If Not CapaUtil.zRutinas.IsNumericoPuro(fields(2)) Then
              If writeReport Then
                report &= String.Format("EL CÓDIGO {0} NO ES UN NÚMERO ENTERO >>> {1}", fields(2), trimmedLine) & vbCrLf
              End If

            Else
              ' The article code has its leading zeros stripped before parsing, as in the
              ' alternative-codes import.
              Dim text As String = fields(2)
              text = text.TrimStart("0"c)
              Dim code As Decimal
              If Not CapaUtil.zDecimales.TryParseRenverel(text, code) Then
                If writeReport Then
                  report &= String.Format("EL CÓDIGO {0} NO ES VÁLIDO >>> {1}", text, trimmedLine) & vbCrLf
                End If

              Else
                If code <= 0 Then
                  If writeReport Then
                    report &= String.Format("EL CÓDIGO {0} DEBE SER MAYOR QUE CERO >>> {1}", text, trimmedLine) & vbCrLf
                  End If

                Else
                  ' Both dates are checked first with ArticleImporter2.EsFechaValida. The
                  ' comparison below runs only when both are valid.
                  If Not ArticleImporter2.EsFechaValida(fields(5)) Then
                    If writeReport Then
                      report &= String.Format("LA FECHA INICIAL {0} NO ES VÁLIDA >>> {1}", fields(5), trimmedLine) & vbCrLf
                    End If

                  ElseIf Not ArticleImporter2.EsFechaValida(fields(6)) Then
                    If writeReport Then
                      report &= String.Format("LA FECHA FINAL {0} NO ES VÁLIDA >>> {1}", fields(6), trimmedLine) & vbCrLf
                    End If

                  ElseIf fields(5) > fields(6) Then
                    If writeReport Then
                      report &= String.Format("LA FECHA INICIAL {0} NO PUEDE SER MAYOR QUE LA FECHA FINAL {1} >>> {2}", fields(5), fields(6), trimmedLine) & vbCrLf
                    End If

                  Else
                    ' Rebuilds yyyyMMdd as day/month/year for CDate: characters 6 and 7 are the
                    ' day, 4 and 5 the month, and 0 to 3 the year.
                    Dim startDate As Date = CDate(fields(5).Substring(6, 2) & "/" & fields(5).Substring(4, 2) & "/" & fields(5).Substring(0, 4))
                    Dim endDate As Date = CDate(fields(6).Substring(6, 2) & "/" & fields(6).Substring(4, 2) & "/" & fields(6).Substring(0, 4))

                    If Not CapaUtil.zRutinas.IsNumericoPuro(fields(8)) Then
                      If writeReport Then
                        report &= String.Format("EL CAMPO DE PRECIO DE VENTA ({0}) NO TIENE UN FORMATO VÁLIDO >>> {1}", fields(8), trimmedLine) & vbCrLf
                      End If

                    Else
                      ' The price is converted only after the digit test, and the same conversion
                      ' is used as for article prices.
                      Dim offerPrice As Decimal = GalnetorImporter.PrecioDesdeDigitos(fields(8))
                      RaiseEvent Progress("CREANDO OFERTA PARA EL ARTÍCULO: " & code)

                      ' A missing article produces only a report line. No article is created for
                      ' an offer.
                      If articles.Leer(code) Then
                        articles.Article.Fecha_Inicial_Oferta = startDate
                        articles.Article.Fecha_Final_Oferta = endDate
                        ' Tipo_Oferta_Activa is set to 1 together with the price. Oferta1_Dto is
                        ' reset to 0 so that no earlier discount stays on the record.
                        articles.Article.Tipo_Oferta_Activa = 1
                        articles.Article.Oferta1_Precio = offerPrice
                        articles.Article.Oferta1_Dto = 0
                        ' Each offer is saved on its own line, so one failed save does not affect
                        ' the other lines.
                        If Not articles.Grabar(False, True, True, True) Then
                          If writeReport Then
                            report &= String.Format("SE HA PRODUCIDO UN ERROR AL GRABAR LA OFERTA DEL ARTÍCULO {0} >>> {1}", code, trimmedLine) & vbCrLf
                          End If
                        End If

                      Else
                        If writeReport Then
                          report &= String.Format("EL CÓDIGO DE ARTÍCULO({0}) NO EXISTE: IMPOSIBLE CREAR OFERTA >>> {1}", code, trimmedLine) & vbCrLf
                        End If
                      End If
                    End If
                  End If
                End If
              End If
            End If
          End If

        Else
          If writeReport Then
            report &= String.Format("EN EL FICHERO DE OFERTAS: LA LÍNEA {0} ES MÁS PEQUEÑA DE LO NECESARIO >>> ", lines(i)) & vbCrLf
          End If
        End If
      Next

      ' Final append of the report for the offers file.
      If writeReport Then My.Computer.FileSystem.WriteAllText(reportFile, report, True)
    End If
  End Sub

  ''' <summary>
  ''' Creates one purchase delivery note in the given series for each *.fac file in the folder named
  ''' by FicheroAlbaC, all for the default supplier and warehouse. The first line of each file
  ''' supplies the supplier's note code and date and opens the note header. Every line, the first
  ''' one included, is also an article line of that note. A whole file is dropped when its header
  ''' cannot be created, and single lines are dropped when their fields fail. The note is validated
  ''' and saved once, after its last line.
  ''' </summary>
  Public Sub ImportDeliveryNotes(row As CapaDatos.DsImportaciones.DTTeldalinRow, series As String)

    Dim report As String = ""
    Dim writeReport As Boolean = row.Rapport
    Dim reportFile As String = row.FicheroRapport

    Dim notesFolder As String = row.FicheroAlbaC
    Dim supplier As Decimal = row.AlbaCProveedor
    Dim warehouse As Decimal = row.AlbaCAlmacen

    ' This setting names a folder, not a file. If the folder does not exist, the method returns
    ' silently.
    If My.Computer.FileSystem.DirectoryExists(notesFolder) Then

      Dim fieldStart(0 To 13) As Integer
      Dim fieldEnd(0 To 13) As Integer
      Dim fields(0 To 13) As String

      Dim vatAdapter As New CapaUtil.zTableAdapter
      Dim headerAdapter As New CapaUtil.zTableAdapter
      Dim vatRateAdapter As New CapaUtil.zTableAdapter
      Dim vatTable As New CapaDatos.DsIva.IvaDataTable
      Dim vatRow As CapaDatos.DsIva.IvaRow
      Dim errors As String
      Dim supplierNoteCode As String = ""
      Dim noteDate As Date
      Dim lineCount As Decimal

      Dim headers As New CapaDatos_Stocks.DsAlbaranesC.AlbaranesC_CabeceraDataTable
      Dim header As CapaDatos_Stocks.DsAlbaranesC.AlbaranesC_CabeceraRow
      ' note holds the delivery note being built for the current file. numbering is a separate
      ' instance used only to get the next note number.
      Dim note As New PriceUpdater2(True, False)
      Dim numbering As New PriceUpdater2(False, False)
      Dim articles As New ArticuloMantenimiento(False, False, False, False, False, False, False, False, False, False, False)
      If writeReport Then
        report &= "*ALBARANES DE COMPRA*" & vbCrLf
      End If

      ' The default supplier and warehouse are checked once, before any file is read. A failure is
      ' reported and the method returns.
      If Not New SupplierReader().Leer(supplier) Then
        If writeReport Then
          report &= String.Format("EL PROVEEDOR ESPECIFICADO POR DEFECTO: {0} NO EXISTE.", supplier) & vbCrLf
          My.Computer.FileSystem.WriteAllText(reportFile, report, True)
        End If
        Exit Sub
      End If

      If Not New WarehouseLookup().Leer(warehouse) Then
        If writeReport Then
          report &= String.Format("EL ALMACÉN ESPECIFICADO POR DEFECTO: {0} NO EXISTE.", warehouse) & vbCrLf
          My.Computer.FileSystem.WriteAllText(reportFile, report, True)
        End If
        Exit Sub
      End If

      ' Loads Iva rows into vatTable. This is the same table that the per-line rate lookup later
      ' fills and selects from.
      vatAdapter.Fill(vatTable, "*", "Iva", "", "Codigo", False, True, "")
      ' Only files with the .fac extension directly inside the folder are imported. Subfolders are
      ' not searched.
      Dim files As ReadOnlyCollection(Of String) = My.Computer.FileSystem.GetFiles(notesFolder, FileIO.SearchOption.SearchTopLevelOnly, "*.fac")

      ' NUMERO DE COMPRA
      fieldStart(1) = 1
      ' Columns are 1-based and inclusive, as in the other imports. The date in columns 17 to 22
      ' has six digits, with a two-digit year.
      fieldEnd(1) = 6
      ' NUMERO DE ALBARÁN
      fieldStart(2) = 7
      fieldEnd(2) = 16
      ' FECHA
      fieldStart(3) = 17
      fieldEnd(3) = 22
      ' CODIGO ARTICULO
      fieldStart(4) = 23
      fieldEnd(4) = 30
      ' N CAJAS
      fieldStart(5) = 31
      fieldEnd(5) = 34
      ' NUDS CAJA
      fieldStart(6) = 35
      fieldEnd(6) = 38
      fieldStart(7) = 39
      fieldEnd(7) = 45
      fieldStart(8) = 46
      fieldEnd(8) = 53
      ' PRECIO COMPRA
      fieldStart(9) = 54
      fieldEnd(9) = 61
      fieldStart(10) = 62
      fieldEnd(10) = 69
      ' % IVA
      fieldStart(11) = 70
      fieldEnd(11) = 73
      ' SIGNO
      fieldStart(12) = 74
      fieldEnd(12) = 74
      fieldStart(13) = 75
      fieldEnd(13) = 80
      ' The last field ends at column 80, and that value sets the padded width used when cutting.
      Dim lastField As Integer = 13

      For Each noteFile As String In files
        ' Set when the header of this file cannot be created. It stops the line loop and prevents
        ' the save.
        Dim skipFile As Boolean = False
        Dim fileText As String
        Try
          fileText = CapaUtil.zClsAplicacion.FileSystemVB6.ReadAllTextVB6(noteFile, 1252)
        Catch ex As Exception
          If writeReport Then
            report &= String.Format("EL FICHERO DE ALBARANES DE COMPRA: {0} ES DEMASIADO GRANDE O ERRÓNEO Y NO SERÁ PROCESADO.", noteFile) & vbCrLf
            My.Computer.FileSystem.WriteAllText(reportFile, report, True)
            report = ""
          End If
          ' An unreadable file is reported, the report is written out at once and then cleared,
          ' and the file is skipped. The remaining files are still processed.
          Continue For
        End Try

        Dim lines() As String
        lines = Split(fileText, vbCrLf)
        For i As Integer = 0 To lines.GetUpperBound(0)
          ' The minimum length is fieldEnd(13) - 1 = 79, one character short of the full width.
          ' The padding to 80 below fills the missing last character with a space.
          If lines(i).Length >= (fieldEnd(lastField) - 1) Then
            Dim trimmedLine As String = lines(i).Trim()
            If trimmedLine <> "" Then
              For j As Integer = 1 To lastField
                fields(j) = lines(i).PadRight(fieldEnd(lastField)).Substring(fieldStart(j) - 1, fieldEnd(j) - fieldStart(j) + 1)
              Next
              ' Only the first line of the file opens the header. After this block, that line is
              ' processed as an article line like any other.
              If i = 0 Then
                supplierNoteCode = fields(2)
                ' The two-digit year is prefixed with "20" to give yyyyMMdd. It is then rearranged
                ' to day/month/year for CDate, so characters 6 and 7 are the day, 4 and 5 the
                ' month, and 0 to 3 the year.
                fields(3) = "20" & fields(3)
                noteDate = CDate(fields(3).Substring(6, 2) & "/" & fields(3).Substring(4, 2) & "/" & fields(3).Substring(0, 4))
                ' Duplicate check by supplier note code and date. Single quotes in the code are
                ' doubled so they stay inside the SQL string literal.
                headerAdapter.Fill(headers, "*", "AlbaranesC_Cabecera", "Cod_Alba_Proveedor='" & supplierNoteCode.Replace("'", "''") & "' AND " & CapaUtil.zSQL.FechaIgual("Fecha_Albaran", noteDate), "", False, True, "")
                header = Nothing
                For Each item As DataRow In headers.Select()
                  header = CType(item, CapaDatos_Stocks.DsAlbaranesC.AlbaranesC_CabeceraRow)
                  Exit For
                Next
                ' An existing note with the same code and date rejects the whole file. Exit For
                ' leaves the line loop, and skipFile prevents the save.
                If Not header Is Nothing Then
                  If writeReport Then
                    report &= String.Format("EL FICHERO DE ALBARANES DE COMPRA: {0} CON FECHA {1} Y CÓDIGO DE ALBARÁN DE PROVEEDOR {2} YA EXISTE. NO SERÁ PROVESADO.", noteFile, noteDate, supplierNoteCode) & vbCrLf
                  End If

                  skipFile = True
                  Exit For
                End If

                ' A result of 0 means no number can be assigned in this series, and the file is
                ' then skipped.
                Dim noteNumber As Decimal = numbering.SiguienteNumero(series, "")
                If noteNumber = 0 Then
                  If writeReport Then
                    report &= String.Format("IMPOSIBLE CREAR EL ALBARÁN DE COMPRA {0}: NO ES POSIBLE PUES O SE HA LLEGADO AL LÍMITE O SE SOBREESCRIBIRÍAN ALBARANES >>> {1}", supplierNoteCode, trimmedLine) & vbCrLf
                  End If

                  skipFile = True
                  Exit For
                Else
                  RaiseEvent Progress("CREANDO ALBARÁN DE COMPRA: " & series & "-" & noteNumber)

                  ' The header fields are set before RellenaNulosCabecera and validation. A header
                  ' validation error also skips the whole file.
                  note.Nuevo(series, noteNumber)
                  note.Cabecera.Cod_Proveedor = supplier
                  note.Cabecera.Fecha_Albaran = noteDate
                  note.Cabecera.Fecha_Entrega = noteDate
                  note.Cabecera.Cod_Alba_Proveedor = supplierNoteCode
                  note.Cabecera.Cod_Almacen = warehouse
                  note.Cabecera.Tipo_Albaran = 1
                  note.Cabecera.IVA_Exento = False
                  note.RellenaNulosCabecera()

                  errors = note.ListaErroresValidacion()
                  If errors <> "" Then
                    If writeReport Then
                      report &= String.Format("EL ALBARÁN DE COMPRA {0} TIENE LOS SIGUIENTES ERRORES DE VALIDACIÓN: {1} >>> {2}", supplierNoteCode, errors, trimmedLine) & vbCrLf
                    End If

                    skipFile = True
                    Exit For
                  End If
                  ' Line numbering starts again for each file.
                  lineCount = 0
                End If

              End If
              ' From here on, each line is checked as an article line. The article code comes from
              ' columns 23 to 30 and has its leading zeros stripped before parsing.
              If Not CapaUtil.zRutinas.IsNumericoPuro(fields(4)) Then
                If writeReport Then
                  report &= String.Format("EL CÓDIGO DEL ARTÍCULO {0} NO ES UN NÚMERO ENTERO >>> {1}", fields(4), trimmedLine) & vbCrLf
                End If

              Else
                Dim text As String = fields(4)
                text = text.TrimStart("0"c)
                Dim articleCode As Decimal
                If Not CapaUtil.zDecimales.TryParseRenverel(text, articleCode) Then
                  If writeReport Then
                    report &= String.Format("EL CÓDIGO DEL ARTÍCULO {0} NO ES VÁLIDO >>> {1}", text, trimmedLine) & vbCrLf
                  End If

                Else
                  If articleCode <= 0 Then
                    If writeReport Then
                      report &= String.Format("EL CÓDIGO DEL ARTÍCULO {0} DEBE SER MAYOR QUE CERO >>> {1}", text, trimmedLine) & vbCrLf
                    End If

                  Else
                    ' The article must exist. Its stored description, not text from the file, is
                    ' copied to the note line.
                    If Not articles.Leer(articleCode) Then
                      If writeReport Then
                        report &= String.Format("EL ARTÍCULO {0} NO EXISTE >>> {1}", text, trimmedLine) & vbCrLf
                      End If

                    Else
                      Dim description As String = articles.Article.Descripcion

                      If Not CapaUtil.zRutinas.IsNumericoPuro(fields(5)) Then
                        If writeReport Then
                          report &= String.Format("EL CAMPO 'CAJAS' {0} NO ES UN NÚMERO ENTERO >>> {1}", fields(5), trimmedLine) & vbCrLf
                        End If

                      Else
                        text = fields(5)
                        text = text.TrimStart("0"c)
                        Dim boxes As Decimal
                        ' Prefixing "0" lets an all-zero field convert: "0000" strips to no
                        ' characters, so "0" alone is converted and gives 0 boxes.
                        boxes = CType("0" & text, Integer)

                        If Not CapaUtil.zRutinas.IsNumericoPuro(fields(6)) Then
                          If writeReport Then
                            report &= String.Format("EL CAMPO 'UDS/CAJA' {0} NO ES UN NÚMERO ENTERO >>> {1}", fields(6), trimmedLine) & vbCrLf
                          End If

                        Else
                          text = fields(6)
                          text = text.TrimStart("0"c)
                          Dim unitsPerBox As Decimal = CType("0" & text, Integer)

                          ' The sign column accepts only a space, meaning positive, or a minus
                          ' sign, meaning negative. Anything else rejects the line.
                          If fields(12) <> " " AndAlso fields(12) <> "-" Then
                            If writeReport Then
                              report &= String.Format("EL CAMPO DE SIGNO {0} ES INCORRECTO >>> {1}", fields(12), trimmedLine) & vbCrLf
                            End If

                          Else
                            Dim sign As Decimal
                            If fields(12) = "-" Then
                              sign = -1
                            Else
                              sign = 1
                            End If

                            ' For example, 12 boxes of 6 units with the sign "-" give a quantity
                            ' of -72.
                            Dim quantity As Decimal = sign * boxes * unitsPerBox

                            If Not CapaUtil.zRutinas.IsNumericoPuro(fields(9)) Then
                              If writeReport Then
                                report &= String.Format("EL CAMPO 'PRECIO UNITARIO' {0} NO ES UN NÚMERO ENTERO >>> {1}", fields(9), trimmedLine) & vbCrLf
                              End If

                            Else
                              text = fields(9)
                              ' The 8-digit price has 6 integer and 2 decimal digits. The dot is
                              ' inserted, leading zeros are stripped, a lone leading dot is given
                              ' a "0", and the dot is removed again, so PrecioDesdeDigitos receives the digits
                              ' only. For example, "00012345" becomes "12345" and "00000045"
                              ' becomes "045".
                              text = text.Substring(0, 6) & "." & text.Substring(6, 2)
                              text = text.TrimStart("0"c)
                              If text.Substring(0, 1) = "." Then
                                text = "0" & text
                              End If
                              text = text.Replace(".", "")
                              Dim price As Decimal = GalnetorImporter.PrecioDesdeDigitos(text)

                              If Not CapaUtil.zRutinas.IsNumericoPuro(fields(11)) Then
                                If writeReport Then
                                  report &= String.Format("EL CAMPO 'IVA' {0} NO ES UN NÚMERO ENTERO >>> {1}", fields(11), trimmedLine) & vbCrLf
                                End If

                              Else
                                text = fields(11)
                                ' The four-digit VAT percentage is handled like the price, with
                                ' two decimals. "2100" becomes "21.00" and then "2100"; "0400"
                                ' becomes "04.00", then "4.00" and finally "400".
                                text = text.Substring(0, 2) & "." & text.Substring(2, 2)
                                text = text.TrimStart("0"c)
                                If text.Substring(0, 1) = "." Then
                                  text = "0" & text
                                End If
                                text = text.Replace(".", "")
                                Dim vatRate As Decimal = GalnetorImporter.PrecioDesdeDigitos(text)

                                ' The rate is looked up by its value, and the first row selected
                                ' gives the VAT code for this line. A rate with no Iva row rejects
                                ' only this line.
                                vatRateAdapter.Fill(vatTable, "*", "Iva", "Iva=" & CapaUtil.zSQL.Numero(vatRate), "", False, True, "")
                                vatRow = Nothing
                                For Each item As DataRow In vatTable.Select()
                                  vatRow = CType(item, CapaDatos.DsIva.IvaRow)
                                  Exit For
                                Next
                                If Not vatRow Is Nothing Then
                                  Dim vatCode As Decimal = vatRow.Codigo

                                  Dim newLine As CapaDatos_Stocks.DsAlbaranesC.AlbaranesC_LineasRow
                                  ' The new row comes from the note's Lin(1) line table and is
                                  ' linked to the header through the series and the header's
                                  ' Codigo.
                                  newLine = CType(note.Lin(1).NewRow, CapaDatos_Stocks.DsAlbaranesC.AlbaranesC_LineasRow)
                                  newLine.Serie_Albaran = series
                                  newLine.Codigo = note.Cabecera.Codigo
                                  ' lineCount goes up only for lines that are actually added, so
                                  ' line numbers stay consecutive even when some lines are
                                  ' rejected.
                                  lineCount += 1
                                  newLine.Linea = Convert.ToInt32(lineCount)
                                  newLine.Cod_Articulo = articleCode
                                  newLine.Descripcion_Articulo = description
                                  ' The quantity goes through CapaUtil.zDecimales.FUdsAlmacen
                                  ' before it is stored as Uds.
                                  Dim storeUnits As Decimal = CapaUtil.zDecimales.FUdsAlmacen(quantity)
                                  newLine.Uds = storeUnits
                                  newLine.Precio = price
                                  newLine.Dto = 0
                                  newLine.Cod_IVA = vatCode
                                  newLine.Por_IVA = vatRate
                                  newLine.Uds_Regaladas = 0
                                  ' Each line is stored with coefficient 1, no discount, no free
                                  ' units and the default warehouse.
                                  newLine.Coeficiente = 1
                                  newLine.Indice_Coeficiente = 1
                                  newLine.Cod_Almacen = warehouse
                                  note.Lin(1).Rows.Add(newLine)
                                Else
                                  If writeReport Then
                                    report &= String.Format("EL 'IVA' INDICADO EN LA LÍNEA: {0}%, NO EXISTE >>> {1}", fields(11), trimmedLine) & vbCrLf
                                  End If

                                  ' Continue For moves on to the next line of the current file.
                                  Continue For
                                End If
                              End If
                            End If
                          End If
                        End If
                      End If
                    End If
                  End If
                End If
              End If
            End If
          End If
        Next
        ' Rejected lines do not stop the note. The accepted lines are validated together, and the
        ' note is saved once per file.
        If Not skipFile Then
          errors = note.ListaErroresValidacion()
          If errors <> "" Then
            If writeReport Then
              report &= String.Format("INTENTANDO CREAR EL ALBARÁN {0} SE HAN PRODUCIDO LOS SIGUIENTES ERRORES DE VALIDACIÓN: {1}", supplierNoteCode, errors) & vbCrLf
            End If

          Else
            ' A failed save is reported and marks the file as skipped.
            If Not note.Grabar(False, True, True, True) Then
              If writeReport Then
                report &= String.Format("INTENTANDO GRABAR EL ALBARÁN {0} SE HAN PRODUCIDO LOS SIGUIENTES ERRORES DE VALIDACIÓN: {1}", supplierNoteCode, errors) & vbCrLf
              End If

              skipFile = True
            End If
          End If
        End If
      Next

      ' One final append covers all files. Text already written out for unreadable files was
      ' cleared at that point, so it is not repeated.
      If writeReport Then My.Computer.FileSystem.WriteAllText(reportFile, report, True)
    End If
  End Sub

End Class
