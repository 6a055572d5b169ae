' Imports fixed-width text files into articles, alternative codes, offers and purchase delivery
' notes, using the settings held in one DTGalnetorRow. Each public method reads its file whole
' (for purchase notes, every .fac file in a folder), splits it on CRLF, cuts each line into
' 1-based column ranges and validates the fields. It then loads, fills and saves records through
' ArticuloMantenimiento or PriceUpdater2. A rejected line is skipped on its own, and when
' q.Rapport is set it is described in a text built up in sbrapport. That text is appended to
' q.FicheroRapport, so several imports can share one report file. StatusReported is raised just
' before each record is created or updated.
Option Explicit On


Partial Public Class ImportProcessor
    ''' <summary>
    ''' Signature of the progress handler; the only argument is a human-readable message.
    ''' </summary>
    Public Delegate Sub StatusHandler(ByVal message As String)
    ''' <summary>
    ''' Raised synchronously on the importing thread with texts such as "CREANDO ARTÍCULO: " plus
    ''' the code, just before each record is written, so handlers must return quickly or they slow
    ''' the import.
    ''' </summary>
    Public Event StatusReported As StatusHandler

    ''' <summary>
    ''' Creates or updates one article per line of q.FicheroArticulos. The default family,
    ''' subfamily, department and the four IVA rates from q must all exist before any line is read;
    ''' a missing one aborts the whole import. Each line then gives the code, description, IVA class
    ''' letter, cost price and sale price. Existing articles are only rewritten when
    ''' q.SobreArticulos is set.
    ''' </summary>
    Public Sub ImportArticles(ByVal q As CapaDatos.DsImportaciones.DTGalnetorRow)
        Dim sbrapport As String
        Dim bimporta As Boolean
        Dim sfichero As String
        Dim sficherorapport As String
        Dim dfamilia, dsubfamilia, ddepartamento As Decimal
        Dim bsobrearticulos As Boolean
        Dim diva_n, diva_r, diva_l, diva_e As Decimal

        Dim lco As CapaUtil.zTableAdapter
        Dim difn, difr, difl, dife As Decimal
        Dim viva_estandar As CapaDatos.DsIva.IvaDataTable
        Dim viva_row As CapaDatos.DsIva.IvaRow
        Dim scriterio As String

        Dim sdato As String = Nothing
        Dim dcodigo_articulo As Decimal
        Dim sdescripcion_articulo As String
        Dim slineas() As String
        Dim slinea As String
        ' Index 0 of ifrom, ito and sto is never used; field n spans columns ifrom(n) to ito(n)
        ' inclusive, counted from 1.
        Dim ifrom(14) As Integer
        Dim ito(14) As Integer
        Dim sto(14) As String
        Dim iindice As Integer
        Dim iindicedato As Integer
        Dim l As Integer
        Dim dpreciocoste As Decimal
        Dim dcod_iva As Decimal
        Dim dpvp As Decimal
        Dim darticulo As ArticuloMantenimiento
        Dim serr As String

        ' Example: field 2 covers columns 9 to 48, so it is cut with Substring(8, 40) and holds
        ' the 40-character description.
        ifrom(1) = 1 : ito(1) = 8
        ifrom(2) = 9 : ito(2) = 48 'el texto descripcion
        ifrom(3) = 49 : ito(3) = 52
        ifrom(4) = 53 : ito(4) = 56
        ifrom(5) = 57 : ito(5) = 57
        ifrom(6) = 58 : ito(6) = 58
        ifrom(7) = 59 : ito(7) = 66
        ifrom(8) = 67 : ito(8) = 73
        ifrom(9) = 74 : ito(9) = 80
        ifrom(10) = 81 : ito(10) = 87
        ' Fields 11 to 14 are cut but never read; because iindicedato points at field 14, every
        ' line must still reach column 105 to be accepted.
        ifrom(11) = 88 : ito(11) = 95  'a partir de aki fuera del standar ES (en el llenado no se usa)
        ifrom(12) = 96 : ito(12) = 103 'a partir de aki fuera del standar ES (en el llenado no se usa)
        ifrom(13) = 104 : ito(13) = 104 'a partir de aki fuera del standar ES (en el llenado no se usa)
        ifrom(14) = 105 : ito(14) = 105 'a partir de aki fuera del standar ES (en el llenado no se usa)
        ' Number of the last field; ito(iindicedato) doubles as the minimum line length checked in
        ' the loop.
        iindicedato = 14

        sbrapport = ""
        ' When Rapport is False no message is built and the report file is never written by this
        ' method.
        bimporta = q.Rapport
        sficherorapport = q.FicheroRapport
        ' The section heading is added before the file check, so if the file is missing nothing,
        ' not even the heading, reaches the report.
        If bimporta Then sbrapport &= "*ARTÍCULOS*" & vbCrLf
        sfichero = q.FicheroArticulos
        dfamilia = q.ArtFamilia
        dsubfamilia = q.ArtSubfamilia
        ddepartamento = q.ArtDepartamento
        bsobrearticulos = q.SobreArticulos
        diva_n = q.IvaN
        diva_r = q.IvaR
        diva_l = q.IvaL
        diva_e = q.IvaE
        ' A missing article file ends the method silently, with no report entry.
        If Not My.Computer.FileSystem.FileExists(sfichero) Then Exit Sub
        lco = New CapaUtil.zTableAdapter
        viva_estandar = New CapaDatos.DsIva.IvaDataTable
        ' One ArticuloMantenimiento instance serves every line; each line calls Leer or Nuevo on
        ' it first, which replaces whatever the previous line left.
        darticulo = New ArticuloMantenimiento(False, False, True, False, False, False, False, False, False, False, False)
        Dim oart As New FamilyLookup
        ' The defaults are validated once, before the file is read, because every imported article
        ' gets the same family, subfamily and department.
        If Not oart.Leer(dfamilia) Then
            If bimporta Then
                sbrapport &= String.Format("LA FAMILIA ESPECIFICADA POR DEFECTO: {0} NO EXISTE.", dfamilia) & vbCrLf
                My.Computer.FileSystem.WriteAllText(sficherorapport, sbrapport, True)
            End If
            Exit Sub
        End If
        Dim osub As New SubfamilyLookup
        If Not osub.Leer(dsubfamilia) Then
            If bimporta Then
                sbrapport &= String.Format("LA SUBFAMILIA ESPECIFICADA POR DEFECTO: {0} NO EXISTE.", dsubfamilia) & vbCrLf
                My.Computer.FileSystem.WriteAllText(sficherorapport, sbrapport, True)
            End If
            Exit Sub
        End If
        Dim odep As New DepartmentLookup(False, False)
        If Not odep.Leer(ddepartamento) Then
            If bimporta Then
                sbrapport &= String.Format("EL DEPARTAMENTO ESPECIFICADO POR DEFECTO: {0} NO EXISTE.", ddepartamento) & vbCrLf
                My.Computer.FileSystem.WriteAllText(sficherorapport, sbrapport, True)
            End If
            Exit Sub
        End If
        ' The whole Iva table is loaded once so the four rate lookups below can use
        ' DataTable.Select in memory instead of one query each.
        lco.Fill(viva_estandar, "*", "Iva", "", "Codigo", False, True, "")
        ' The rate is concatenated into the filter as text, so the match depends on how the
        ' Decimal is turned into a string; the first matching row's Codigo becomes the code used
        ' for class N.
        scriterio = "Iva='" & diva_n & "'"
        ' Reset before each lookup, otherwise a row found by the previous Select would survive an
        ' empty result and be taken as a match.
        viva_row = Nothing
        Dim qivas As DataRow()
        qivas = viva_estandar.Select(scriterio)
        ' For Each with an immediate Exit For just takes the first element; on an empty array the
        ' body never runs and viva_row stays Nothing.
        For Each viva_row In qivas
            Exit For
        Next viva_row
        If Not viva_row Is Nothing Then
            difn = viva_row.Codigo
        Else
            If bimporta Then
                sbrapport &= String.Format("ALGUNO DE LOS IVA'S NECESARIOS NO EXISTE EN LA TABLA DE IVA.") & vbCrLf
                My.Computer.FileSystem.WriteAllText(sficherorapport, sbrapport, True)
            End If
            Exit Sub
        End If
        ' Same first-match pattern for the R, L and E rates; any one of the four missing aborts
        ' the import with the same shared message.
        scriterio = "Iva='" & diva_r & "'"
        viva_row = Nothing
        qivas = viva_estandar.Select(scriterio)
        For Each viva_row In qivas
            Exit For
        Next viva_row
        If Not viva_row Is Nothing Then
            difr = viva_row.Codigo
        Else
            If bimporta Then
                sbrapport &= String.Format("ALGUNO DE LOS IVA'S NECESARIOS NO EXISTE EN LA TABLA DE IVA.") & vbCrLf
                My.Computer.FileSystem.WriteAllText(sficherorapport, sbrapport, True)
            End If
            Exit Sub
        End If
        scriterio = "Iva='" & diva_l & "'"
        viva_row = Nothing
        qivas = viva_estandar.Select(scriterio)
        For Each viva_row In qivas
            Exit For
        Next viva_row
        If Not viva_row Is Nothing Then
            difl = viva_row.Codigo
        Else
            If bimporta Then
                sbrapport &= String.Format("ALGUNO DE LOS IVA'S NECESARIOS NO EXISTE EN LA TABLA DE IVA.") & vbCrLf
                My.Computer.FileSystem.WriteAllText(sficherorapport, sbrapport, True)
            End If
            Exit Sub
        End If
        scriterio = "Iva='" & diva_e & "'"
        viva_row = Nothing
        qivas = viva_estandar.Select(scriterio)
        For Each viva_row In qivas
            Exit For
        Next viva_row
        If Not viva_row Is Nothing Then
            dife = viva_row.Codigo
        Else
            If bimporta Then
                sbrapport &= String.Format("ALGUNO DE LOS IVA'S NECESARIOS NO EXISTE EN LA TABLA DE IVA.") & vbCrLf
                My.Computer.FileSystem.WriteAllText(sficherorapport, sbrapport, True)
            End If
            Exit Sub
        End If

        Try
            ' The file is read into one string; any exception here, for example an unreadable
            ' file, is reported and ends the import before any article is touched.
            sdato = CapaUtil.zClsAplicacion.FileSystemVB6.ReadAllTextVB6(sfichero, 1252)
        Catch ex As Exception
            If bimporta Then
                sbrapport &= String.Format("EL FICHERO DE ARTÍCULOS: {0} ES DEMASIADO GRANDE O ERRÓNEO.", sfichero) & vbCrLf
                My.Computer.FileSystem.WriteAllText(sficherorapport, sbrapport, True)
            End If
            Exit Sub
        End Try

        ' A file ending in CRLF produces a final empty element in slineas.
        slineas = Split(sdato, vbCrLf)
        For l = 0 To slineas.GetUpperBound(0)
            ' Lines shorter than 105 characters, including empty ones such as the trailing element
            ' after the last CRLF, go to the Else branch and are reported as too short.
            If slineas(l).Length >= ito(iindicedato) Then
                ' The trimmed copy is only used for the blank test and for messages; fields are
                ' cut from the untrimmed line so that column positions stay exact.
                slinea = slineas(l).Trim
                If slinea <> "" Then
                    For iindice = 1 To iindicedato
                        ' Fields are not trimmed here, so padding spaces stay in each value,
                        ' including the description saved below.
                        sto(iindice) = slineas(l).Substring(ifrom(iindice) - 1, ito(iindice) - ifrom(iindice) + 1)
                    Next iindice
                    ' The 8-character code must pass IsNumericoPuro, then TryParseRenverel, then
                    ' be greater than zero; each failure reports the line and jumps to sigl to
                    ' take the next one.
                    If Not CapaUtil.zRutinas.IsNumericoPuro(sto(1)) Then
                        If bimporta Then
                            sbrapport &= String.Format("EL CÓDIGO {0} NO ES UN NÚMERO ENTERO >>> {1}", sto(1), slinea) & vbCrLf
                        End If
                        GoTo sigl
                    End If
                    If Not CapaUtil.zDecimales.TryParseRenverel(sto(1), dcodigo_articulo) Then
                        If bimporta Then
                            sbrapport &= String.Format("EL CÓDIGO {0} NO ES VÁLIDO >>> {1}", sto(1), slinea) & vbCrLf
                        End If
                        GoTo sigl
                    End If
                    If dcodigo_articulo <= 0 Then
                        If bimporta Then
                            sbrapport &= String.Format("EL CÓDIGO {0} DEBE SER MAYOR QUE CERO >>> {1}", sto(1), slinea) & vbCrLf
                        End If
                        GoTo sigl
                    End If
                    ' The 40-character description is stored with any trailing padding, and the
                    ' same text later goes into Descripcion_Ticket and Descripcion_Display.
                    sdescripcion_articulo = sto(2)
                    ' Field 6 is the single character at column 58; only uppercase N, R, L and E
                    ' match, and each selects one of the IVA codes resolved above.
                    Select Case sto(6)
                        Case "N"
                            dcod_iva = difn
                            ' Each matching case jumps to salif, which is where control would
                            ' reach after End Select anyway.
                            GoTo salif
                        Case "R"
                            dcod_iva = difr
                            GoTo salif
                        Case "L"
                            dcod_iva = difl
                            GoTo salif
                        Case "E"
                            dcod_iva = dife
                            GoTo salif
                        Case Else
                            If bimporta Then
                                sbrapport &= String.Format("CÓDIGO DE IVA INVÁLIDO: {0} >>> {1}", sto(6), slinea) & vbCrLf
                            End If
                            GoTo sigl
                    End Select
salif:
                    ' Field 8 (columns 67 to 73) is the cost price as a 7-digit string, turned
                    ' into a Decimal by PrecioDesdeDigitos.
                    If Not CapaUtil.zRutinas.IsNumericoPuro(sto(8)) Then
                        If bimporta Then
                            sbrapport &= String.Format("EL CAMPO DE PRECIO DE COSTE ({0}) NO TIENE UN FORMATO VÁLIDO >>> {1}", sto(8), slinea) & vbCrLf
                        End If
                        GoTo sigl
                    End If
                    dpreciocoste = GalnetorImporter.PrecioDesdeDigitos(sto(8))
                    ' Field 10 (columns 81 to 87) is the sale price; fields 7 and 9 are cut but
                    ' not used.
                    If Not CapaUtil.zRutinas.IsNumericoPuro(sto(10)) Then
                        If bimporta Then
                            sbrapport &= String.Format("EL CAMPO DE PRECIO DE VENTA ({0}) NO TIENE UN FORMATO VÁLIDO >>> {1}", sto(10), slinea) & vbCrLf
                        End If
                        GoTo sigl
                    End If
                    dpvp = GalnetorImporter.PrecioDesdeDigitos(sto(10))                      'Precio de venta

                    ' Raised before the lookup, so it also fires for existing articles that are
                    ' then refused because overwriting is off.
                    RaiseEvent StatusReported("CREANDO ARTÍCULO: " & dcodigo_articulo)

                    ' Leer loads the article into darticulo when it exists. Otherwise the Else branch
                    ' starts a new one with the same object.
                    If darticulo.Leer(dcodigo_articulo) Then
                        ' Only with SobreArticulos set is an existing article rewritten; otherwise
                        ' control falls to the "already exists" message below.
                        If bsobrearticulos Then
                            ' The modification date is today's date with the time at midnight.
                            darticulo.Article.FechaUltimaModificacion = New Date(Date.Today.Year, Date.Today.Month, Date.Today.Day, 0, 0, 0)
                            ' The new price is compared with the stored PVP values before lines
                            ' that overwrite them; moving the assignments above these checks would
                            ' make every comparison equal and no flag would be set.
                            If dpvp <> darticulo.Article.PVP1 Then
                                darticulo.Article.ArticuloModificado = True
                                darticulo.Article.Es_Modificado_Etiquetas = True
                            End If
                            ' Each label flag is raised on its own PVP: an article with PVP1 = 5
                            ' and PVP2 = 6 getting a new price of 6 has only the first flag set,
                            ' plus the two general flags from the block above.
                            If dpvp <> darticulo.Article.PVP1 Then darticulo.Article.Es_Modificado_Etiquetas_PrecioDto_1 = True
                            If dpvp <> darticulo.Article.PVP2 Then darticulo.Article.Es_Modificado_Etiquetas_PrecioDto_2 = True
                            If dpvp <> darticulo.Article.PVP3 Then darticulo.Article.Es_Modificado_Etiquetas_PrecioDto_3 = True
                            If dpvp <> darticulo.Article.PVP4 Then darticulo.Article.Es_Modificado_Etiquetas_PrecioDto_4 = True
                            If dpvp <> darticulo.Article.PVP5 Then darticulo.Article.Es_Modificado_Etiquetas_PrecioDto_5 = True

                            ' The defaults from q always replace the article's own family,
                            ' subfamily and department, and all five PVP levels get the same
                            ' imported sale price.
                            darticulo.Article.CodFamilia = dfamilia
                            darticulo.Article.CodSubfamilia = dsubfamilia
                            darticulo.Article.Cod_Depto_Venta = ddepartamento
                            darticulo.Article.Descripcion = sdescripcion_articulo
                            darticulo.Article.Cod_IVA_Compra = dcod_iva
                            darticulo.Article.Codigo_IVA_Venta = dcod_iva
                            darticulo.Article.UPC = dpreciocoste
                            darticulo.Article.PVP1 = dpvp
                            darticulo.Article.PVP2 = dpvp
                            darticulo.Article.PVP3 = dpvp
                            darticulo.Article.PVP4 = dpvp
                            darticulo.Article.PVP5 = dpvp
                            darticulo.Article.Es_Inventariable = True
                            darticulo.Article.Es_Vendible = True
                            darticulo.Article.Es_Articulo_Vendible_TPV = True
                            darticulo.Article.Emitir_Etiqueta = True
                            darticulo.Article.Descripcion_Ticket = sdescripcion_articulo
                            darticulo.Article.Descripcion_Display = sdescripcion_articulo
                            ' Called after every assignment so that columns not set here are
                            ' filled before ListaErroresValidacion inspects the record.
                            darticulo.RellenaNulosCabecera()
                            ' Assumes Lin(3) already has a first row; on this path the UPC is set
                            ' before validation, while the new-article path sets it after
                            ' validation.
                            CType(darticulo.Lin(3).Rows(0), CapaDatos.DsArticulos.Articulos_CoeficientesRow).UPC = dpreciocoste
                            ' A non-empty result means the article is not saved; the list of
                            ' errors is written into the report together with the line.
                            serr = darticulo.ListaErroresValidacion()
                            If serr.Length > 0 Then
                                If bimporta Then
                                    sbrapport &= String.Format("EL ARTÍCULO {0} TIENE LOS SIGUIENTES ERRORES DE VALIDACIÓN: {1} >>> {2}", dcodigo_articulo, serr, slinea) & vbCrLf
                                End If
                                GoTo sigl
                            End If
                            ' A failed save is reported and the line skipped; the remaining lines
                            ' are still processed.
                            If Not darticulo.Grabar(False, True, True, True) Then
                                If bimporta Then
                                    sbrapport &= String.Format("AL INTENTAR GRABAR EL ARTÍCULO {0}, SE HA PRODUCIDO UN ERROR >>> {1}", dcodigo_articulo, slinea) & vbCrLf
                                End If
                                GoTo sigl
                            End If
                            ' Success also goes to sigl so control does not reach the "overwrite
                            ' not allowed" message that follows.
                            GoTo sigl
                        End If
                        ' Reached only when the article exists and SobreArticulos is False.
                        If bimporta Then
                            sbrapport &= String.Format("EL ARTÍCULO {0} YA EXISTE Y NO SE HA AUTORIZADO SU SOBREESCRITURA >>> {1}", dcodigo_articulo, slinea) & vbCrLf
                        End If
                        GoTo sigl
                    Else
                        'ARTICULO Nuevo
                        darticulo.Nuevo(dcodigo_articulo)
                        ' A new article gets every modified and label flag set, since it has no
                        ' earlier price to compare with.
                        darticulo.Article.FechaUltimaModificacion = New Date(Date.Today.Year, Date.Today.Month, Date.Today.Day, 0, 0, 0)
                        darticulo.Article.ArticuloModificado = True
                        darticulo.Article.Es_Modificado_Etiquetas = True
                        darticulo.Article.Es_Modificado_Etiquetas_PrecioDto_1 = True
                        darticulo.Article.Es_Modificado_Etiquetas_PrecioDto_2 = True
                        darticulo.Article.Es_Modificado_Etiquetas_PrecioDto_3 = True
                        darticulo.Article.Es_Modificado_Etiquetas_PrecioDto_4 = True
                        darticulo.Article.Es_Modificado_Etiquetas_PrecioDto_5 = True

                        darticulo.Article.CodFamilia = dfamilia
                        darticulo.Article.CodSubfamilia = dsubfamilia
                        darticulo.Article.Cod_Depto_Venta = ddepartamento
                        darticulo.Article.Descripcion = sdescripcion_articulo
                        darticulo.Article.Cod_IVA_Compra = dcod_iva
                        darticulo.Article.Codigo_IVA_Venta = dcod_iva
                        darticulo.Article.UPC = dpreciocoste
                        darticulo.Article.PVP1 = dpvp
                        darticulo.Article.PVP2 = dpvp
                        darticulo.Article.PVP3 = dpvp
                        darticulo.Article.PVP4 = dpvp
                        darticulo.Article.PVP5 = dpvp
                        darticulo.Article.Es_Inventariable = True
                        darticulo.Article.Es_Vendible = True
                        darticulo.Article.Es_Articulo_Vendible_TPV = True
                        darticulo.Article.Emitir_Etiqueta = True
                        darticulo.Article.Descripcion_Ticket = sdescripcion_articulo
                        darticulo.Article.Descripcion_Display = sdescripcion_articulo
                        darticulo.RellenaNulosCabecera()
                        serr = darticulo.ListaErroresValidacion()
                        If serr.Length > 0 Then
                            If bimporta Then
                                sbrapport &= String.Format("EL ARTÍCULO {0} TIENE LOS SIGUIENTES ERRORES DE VALIDACIÓN: {1} >>> {2}", dcodigo_articulo, serr, slinea) & vbCrLf
                            End If
                            GoTo sigl
                        End If
                        ' Set after validation and before Grabar, on the row Nuevo prepared in
                        ' Lin(3).
                        CType(darticulo.Lin(3).Rows(0), CapaDatos.DsArticulos.Articulos_CoeficientesRow).UPC = dpreciocoste
                        If Not darticulo.Grabar(False, True, True, True) Then
                            If bimporta Then
                                sbrapport &= String.Format("AL INTENTAR GRABAR EL ARTÍCULO {0}, SE HA PRODUCIDO UN ERROR >>> {1}", dcodigo_articulo, slinea) & vbCrLf
                            End If
                            GoTo sigl
                        End If
                    End If
                End If
            Else
                If bimporta Then
                    sbrapport &= String.Format("EN EL FICHERO DE ARTÍCULOS: LA LÍNEA {0} ES MÁS PEQUEÑA DE LO NECESARIO >>> ", slineas(l)) & vbCrLf
                End If
            End If
' Target of every GoTo in the loop; all rejected or finished lines continue from here with the
' next element of slineas.
sigl:
            Continue For
        Next
        ' The report is appended once at the end, with all messages gathered from the file.
        If bimporta Then
            My.Computer.FileSystem.WriteAllText(sficherorapport, sbrapport, True)
        End If
    End Sub
    ''' <summary>
    ''' Adds one alternative code (Tipo 3, one unit, no supplier) to an existing article for each
    ''' valid line of q.FicheroAlternativos. A code is refused if it equals the main code, is itself
    ''' an article code, or already appears as an alternative with Tipo 2 or 3.
    ''' </summary>
    Public Sub ImportAlternativeCodes(ByVal q As CapaDatos.DsImportaciones.DTGalnetorRow)
        Dim sbrapport As String
        Dim bimporta As Boolean
        Dim sficherorapport As String
        Dim lco As CapaUtil.zTableAdapter
        Dim sfichero As String
        Dim sdato, slinea As String
        Dim slineas() As String
        Dim l As Integer
        Dim nfrom() As Integer
        Dim nto() As Integer
        Dim sto() As String
        Dim iindice, iindicedato As Integer
        Dim dlin, dcodigo_articulo As Decimal
        Dim scodigo_articulo As String
        Dim dcodigo_alternativo As Decimal
        Dim scriterio As String
        Dim lart As CapaDatos.DsArticulos.Articulos_AlternativosDataTable
        Dim rart As CapaDatos.DsArticulos.Articulos_AlternativosRow
        Dim aad As CapaDatos.DsArticulos.Articulos_AlternativosRow
        Dim oal As ArticuloMantenimiento
        Dim dMax_Una_Linea As Decimal

        sbrapport = ""
        bimporta = q.Rapport
        sficherorapport = q.FicheroRapport

        sfichero = q.FicheroAlternativos
        ' A missing file ends the method without any report entry.
        If Not My.Computer.FileSystem.FileExists(sfichero) Then Exit Sub

        lco = New CapaUtil.zTableAdapter
        ' Indices 1 to 3 hold the three fields; index 0 is unused.
        ReDim nfrom(3), nto(3), sto(3)
        ' oal is reused both to test whether the alternative code is an article and to load the
        ' main article, so each line's final Leer decides what oal holds.
        oal = New ArticuloMantenimiento(False, False, True, False, True, False, False, False, False, False, False)
        lart = New CapaDatos.DsArticulos.Articulos_AlternativosDataTable
        If bimporta Then sbrapport &= "*CÓDIGOS ALTERNATIVOS*" & vbCrLf
        Try
            sdato = CapaUtil.zClsAplicacion.FileSystemVB6.ReadAllTextVB6(sfichero, 1252)
        Catch ex As Exception
            If bimporta Then
                sbrapport &= String.Format("EL FICHERO DE CÓDIGOS ALTERNATIVOS: {0} ES DEMASIADO GRANDE O ERRÓNEO.", sfichero) & vbCrLf
                My.Computer.FileSystem.WriteAllText(sficherorapport, sbrapport, True)
            End If
            Exit Sub
        End Try
        ' Field 1 (columns 1 to 8) is the main article code, field 2 (9 to 21) the alternative
        ' code; field 3 (22 to 30) is cut but never read, yet lines must still reach column 30.
        nfrom(1) = 1 : nto(1) = 8
        nfrom(2) = 9 : nto(2) = 21
        nfrom(3) = 22 : nto(3) = 30
        iindicedato = 3
        slineas = Split(sdato, vbCrLf)
        For l = 0 To slineas.GetUpperBound(0)
            ' Lines shorter than 30 characters, including empty ones, are reported as too short.
            If slineas(l).Length >= nto(iindicedato) Then
                slinea = slineas(l).Trim
                ' A line that is long enough but all spaces is skipped without a message.
                If slinea = "" Then Continue For
                For iindice = 1 To iindicedato
                    sto(iindice) = slineas(l).Substring(nfrom(iindice) - 1, nto(iindice) - nfrom(iindice) + 1)
                    ' Unlike the article import, each field is trimmed right after it is cut.
                    sto(iindice) = sto(iindice).Trim
                Next
                If Not CapaUtil.zRutinas.IsNumericoPuro(sto(1)) Then
                    If bimporta Then
                        sbrapport &= String.Format("EL CÓDIGO {0} NO ES UN NÚMERO ENTERO >>> {1}", sto(1), slinea) & vbCrLf
                    End If
                    Continue For
                End If
                scodigo_articulo = sto(1)
                ' Leading zeros are removed before parsing, for example "00001234" becomes "1234";
                ' the reported code is this stripped text.
                scodigo_articulo = scodigo_articulo.TrimStart("0"c)
                If Not CapaUtil.zDecimales.TryParseRenverel(scodigo_articulo, dcodigo_articulo) Then
                    If bimporta Then
                        sbrapport &= String.Format("EL CÓDIGO {0} NO ES VÁLIDO >>> {1}", scodigo_articulo, slinea) & vbCrLf
                    End If
                    Continue For
                End If
                If dcodigo_articulo <= 0 Then
                    If bimporta Then
                        sbrapport &= String.Format("EL CÓDIGO {0} DEBE SER MAYOR QUE CERO >>> {1}", scodigo_articulo, slinea) & vbCrLf
                    End If
                    Continue For
                End If

                ' The alternative code goes through the same three checks as the main code,
                ' reusing scodigo_articulo for its text.
                If Not CapaUtil.zRutinas.IsNumericoPuro(sto(2)) Then
                    If bimporta Then
                        sbrapport &= String.Format("EL CÓDIGO ALTERNATIVO {0} NO ES UN NÚMERO ENTERO >>> {1}", sto(2), slinea) & vbCrLf
                    End If
                    Continue For
                End If
                scodigo_articulo = sto(2)
                scodigo_articulo = scodigo_articulo.TrimStart("0"c)
                If Not CapaUtil.zDecimales.TryParseRenverel(scodigo_articulo, dcodigo_alternativo) Then
                    If bimporta Then
                        sbrapport &= String.Format("EL CÓDIGO ALTERNATIVO {0} NO ES VÁLIDO >>> {1}", scodigo_articulo, slinea) & vbCrLf
                    End If
                    Continue For
                End If
                If dcodigo_alternativo <= 0 Then
                    If bimporta Then
                        sbrapport &= String.Format("EL CÓDIGO ALTERNATIVO {0} DEBE SER MAYOR QUE CERO >>> {1}", scodigo_articulo, slinea) & vbCrLf
                    End If
                    Continue For
                End If
                ' The comparison is numeric, so "0001234" and "1234" count as equal.
                If dcodigo_alternativo = dcodigo_articulo Then
                    If bimporta Then
                        sbrapport &= String.Format("EL CÓDIGO ALTERNATIVO {0} NO PUEDE SER IGUAL QUE EL CÓDIGO PRINCIPAL {1} >>> {2}", dcodigo_alternativo, dcodigo_articulo, slinea) & vbCrLf
                    End If
                    Continue For
                End If
                ' A code that already exists as a main article code cannot be an alternative; this
                ' Leer loads that article into oal, but the Leer below replaces it.
                If oal.Leer(dcodigo_alternativo) Then
                    If bimporta Then
                        sbrapport &= String.Format("EL CÓDIGO ALTERNATIVO {0} NO PUEDE EXISTIR COMO CÓDIGO PRINCIPAL {1} >>> {2}", dcodigo_alternativo, dcodigo_articulo, slinea) & vbCrLf
                    End If
                    Continue For
                End If

                ' Looks for the same alternative code stored as Tipo 2 or 3 on any article; the
                ' code is compared as quoted text.
                scriterio = "Codigo_Alternativo='" & dcodigo_alternativo & "' AND (Tipo=2 OR Tipo=3)"
                lco.Fill(lart, "*", "Articulos_Alternativos", scriterio, "", False, True, "")
                rart = Nothing
                Dim qrart As DataRow()
                ' Select() with no filter returns every row now in lart, and the first one, if
                ' any, counts as a clash.
                qrart = lart.Select()
                For Each rart In qrart
                    Exit For
                Next
                If Not rart Is Nothing Then
                    If bimporta Then
                        sbrapport &= String.Format("EL CÓDIGO ALTERNATIVO {0} YA EXISTE COMO CÓDIGO ALTERNATIVO DE VENTA O COMPRA-VENTA EN UN ARTÍCULO >>> {1}", dcodigo_alternativo, slinea) & vbCrLf
                    End If
                    Continue For
                End If
                RaiseEvent StatusReported("CREANDO CÓDIGO ALTERNATIVO DEL ARTÍCULO: " & dcodigo_articulo)
                ' The alternative code is added only if the main article exists; otherwise the
                ' line is reported.
                If oal.Leer(dcodigo_articulo) Then
                    aad = oal.Lin(5).NewRow
                    aad.Codigo = dcodigo_articulo
                    dlin = oal.Lineas_MaximoValorEntero(5, "Linea") + 1
                    dMax_Una_Linea = New Decimal(99999)
                    ' Numbers above 99999 are refused; the new row was never added to Lin(5), so
                    ' skipping here leaves the article unchanged.
                    If dlin > dMax_Una_Linea Then
                        If bimporta Then sbrapport &= String.Format("NO ES POSIBLE CREAR MÁS LÍNEAS DE CÓDIGOS ALTERNATIVOS, YA QUE SE EXCEDE DEL MÁXIMO DE 99999 >>> {0}", slinea) & vbCrLf
                        Continue For
                    End If

                    aad.Linea = dlin
                    ' The alternative code is stored as text, matching the quoted comparison used
                    ' in the lookup above.
                    aad.Codigo_Alternativo = dcodigo_alternativo.ToString
                    aad.Codigo_Proveedor = 0
                    aad.Unidades = 1
                    ' Tipo 3 is one of the two types the clash query checks, so once saved the
                    ' same code on a later line is refused.
                    aad.Tipo = 3
                    oal.Lin(5).Rows.Add(aad)
                    ' A failed save only skips this line; later lines still load the article again
                    ' with Leer.
                    If Not oal.Grabar(False, True, True, True) Then
                        If bimporta Then
                            sbrapport &= String.Format("SE HA PRODUCIDO UN ERROR AL GRABAR LA LÍNEA DE CÓDIGOS ALTERNATIVOS >>> {0}", slinea) & vbCrLf
                        End If
                        Continue For
                    End If
                Else
                    If bimporta Then
                        sbrapport &= String.Format("EL ARTÍCULO CON CÓDIGO PRINCIPAL {0} NO EXISTE. IMPOSIBLE CREAR CÓDIGOS ALTERNATIVOS. >>> {1}", dcodigo_articulo, slinea) & vbCrLf
                    End If
                    Continue For
                End If
            Else
                If bimporta Then
                    sbrapport &= String.Format("EN EL FICHERO DE CÓDIGOS ALTERNATIVOS: LA LÍNEA {0} ES MÁS PEQUEÑA DE LO NECESARIO >>> ", slineas(l)) & vbCrLf
                End If
                Continue For
            End If
        Next
        ' All messages for this file are appended to the shared report in one write.
        If bimporta Then
            My.Computer.FileSystem.WriteAllText(sficherorapport, sbrapport, True)
        End If
    End Sub
    ''' <summary>
    ''' Sets a price offer on existing articles from q.FicheroOfertas. Each valid line gives the
    ''' article code, a start and end date and an offer price; the offer replaces Oferta1 on the
    ''' article with discount 0 and Tipo_Oferta_Activa set to 1.
    ''' </summary>
    Public Sub ImportOffers(ByVal q As CapaDatos.DsImportaciones.DTGalnetorRow)
        Dim sbrapport As String
        Dim bimporta As Boolean
        Dim sficherorapport As String
        Dim lco As CapaUtil.zTableAdapter
        Dim sfichero As String
        Dim sdato, slinea As String
        Dim slineas() As String
        Dim l As Integer
        Dim nfrom() As Integer
        Dim nto() As Integer
        Dim sto() As String
        Dim iindice, iindicedato As Integer
        Dim dcodigo_articulo As Decimal
        Dim scodigo_articulo As String
        Dim oal As ArticuloMantenimiento
        Dim sfechai, sfechaes As String
        Dim dfechai, dfechaf As DateTime
        Dim dpvp As Decimal

        sbrapport = ""
        bimporta = q.Rapport
        sficherorapport = q.FicheroRapport

        sfichero = q.FicheroOfertas
        If Not My.Computer.FileSystem.FileExists(sfichero) Then Exit Sub

        lco = New CapaUtil.zTableAdapter
        ' Eight fields at indices 1 to 8; index 0 is unused.
        ReDim nfrom(8), nto(8), sto(8)
        oal = New ArticuloMantenimiento(False, False, True, False, True, False, False, False, False, False, False)

        If bimporta Then sbrapport &= "*OFERTAS*" & vbCrLf
        Try
            sdato = CapaUtil.zClsAplicacion.FileSystemVB6.ReadAllTextVB6(sfichero, 1252)
        Catch ex As Exception
            If bimporta Then
                sbrapport &= String.Format("EL FICHERO DE OFERTAS: {0} ES DEMASIADO GRANDE O ERRÓNEO.", sfichero) & vbCrLf
                My.Computer.FileSystem.WriteAllText(sficherorapport, sbrapport, True)
            End If
            Exit Sub
        End Try
        ' Field 2 (columns 11 to 18) is the article code, fields 5 and 6 (35 to 50) the start and
        ' end dates, field 8 (59 to 66) the offer price; fields 1, 3, 4 and 7 are cut but not
        ' used.
        nfrom(1) = 1 : nto(1) = 10
        nfrom(2) = 11 : nto(2) = 18
        nfrom(3) = 19 : nto(3) = 26
        nfrom(4) = 27 : nto(4) = 34
        nfrom(5) = 35 : nto(5) = 42
        nfrom(6) = 43 : nto(6) = 50
        nfrom(7) = 51 : nto(7) = 58
        nfrom(8) = 59 : nto(8) = 66
        iindicedato = 8
        slineas = Split(sdato, vbCrLf)
        For l = 0 To slineas.GetUpperBound(0)
            ' Lines shorter than 66 characters are reported, including empty ones; fields are not
            ' trimmed in this method.
            If slineas(l).Length >= nto(iindicedato) Then
                slinea = slineas(l).Trim
                If slinea = "" Then Continue For
                For iindice = 1 To iindicedato
                    sto(iindice) = slineas(l).Substring(nfrom(iindice) - 1, nto(iindice) - nfrom(iindice) + 1)
                Next iindice

                ' Code checks follow the same order as in the other imports: IsNumericoPuro, zero
                ' stripping, TryParseRenverel, greater than zero.
                If Not CapaUtil.zRutinas.IsNumericoPuro(sto(2)) Then
                    If bimporta Then
                        sbrapport &= String.Format("EL CÓDIGO {0} NO ES UN NÚMERO ENTERO >>> {1}", sto(2), slinea) & vbCrLf
                    End If
                    Continue For
                End If
                scodigo_articulo = sto(2)
                scodigo_articulo = scodigo_articulo.TrimStart("0"c)
                If Not CapaUtil.zDecimales.TryParseRenverel(scodigo_articulo, dcodigo_articulo) Then
                    If bimporta Then
                        sbrapport &= String.Format("EL CÓDIGO {0} NO ES VÁLIDO >>> {1}", scodigo_articulo, slinea) & vbCrLf
                    End If
                    Continue For
                End If
                If dcodigo_articulo <= 0 Then
                    If bimporta Then
                        sbrapport &= String.Format("EL CÓDIGO {0} DEBE SER MAYOR QUE CERO >>> {1}", scodigo_articulo, slinea) & vbCrLf
                    End If
                    Continue For
                End If
                ' Both dates must pass EsFechaValida before they are compared or converted.
                If Not ArticleImporter2.EsFechaValida(sto(5)) Then
                    If bimporta Then
                        sbrapport &= String.Format("LA FECHA INICIAL {0} NO ES VÁLIDA >>> {1}", sto(5), slinea) & vbCrLf
                    End If
                    Continue For
                End If
                If Not ArticleImporter2.EsFechaValida(sto(6)) Then
                    If bimporta Then
                        sbrapport &= String.Format("LA FECHA FINAL {0} NO ES VÁLIDA >>> {1}", sto(6), slinea) & vbCrLf
                    End If
                    Continue For
                End If
                ' A plain string comparison; for two 8-digit texts with year, month and day in
                ' that order, text order equals date order, so equal dates are allowed.
                If sto(5) > sto(6) Then
                    If bimporta Then
                        sbrapport &= String.Format("LA FECHA INICIAL {0} NO PUEDE SER MAYOR QUE LA FECHA FINAL {1} >>> {2}", sto(5), sto(6), slinea) & vbCrLf
                    End If
                    Continue For
                End If
                ' The 8-character text is read as year in positions 0 to 3, month in 4 to 5 and
                ' day in 6 to 7, then rebuilt as day/month/year.
                sfechai = sto(5).Substring(6, 2) & "/" & sto(5).Substring(4, 2) & "/" & sto(5).Substring(0, 4)
                sfechaes = sto(6).Substring(6, 2) & "/" & sto(6).Substring(4, 2) & "/" & sto(6).Substring(0, 4)
                ' CDate interprets the rebuilt text with the current culture's date order, so the
                ' day-first layout built above relies on that culture.
                dfechai = CDate(sfechai)
                dfechaf = CDate(sfechaes)

                ' The offer price is checked only after the dates, so a line with both a bad date
                ' and a bad price reports only the date.
                If Not CapaUtil.zRutinas.IsNumericoPuro(sto(8)) Then
                    If bimporta Then
                        sbrapport &= String.Format("EL CAMPO DE PRECIO DE VENTA ({0}) NO TIENE UN FORMATO VÁLIDO >>> {1}", sto(8), slinea) & vbCrLf
                    End If
                    Continue For
                End If
                dpvp = GalnetorImporter.PrecioDesdeDigitos(sto(8)) 'Precio de venta

                RaiseEvent StatusReported("CREANDO OFERTA PARA EL ARTÍCULO: " & dcodigo_articulo)
                ' Only existing articles get an offer; any offer dates and price already on the
                ' article are overwritten.
                If oal.Leer(dcodigo_articulo) Then
                    oal.Article.Fecha_Inicial_Oferta = dfechai
                    oal.Article.Fecha_Final_Oferta = dfechaf
                    ' Tipo_Oferta_Activa 1 together with Oferta1_Precio and a zero Oferta1_Dto
                    ' makes the imported price the active offer.
                    oal.Article.Tipo_Oferta_Activa = 1
                    oal.Article.Oferta1_Precio = dpvp
                    oal.Article.Oferta1_Dto = 0
                    If Not oal.Grabar(False, True, True, True) Then
                        If bimporta Then
                            sbrapport &= String.Format("SE HA PRODUCIDO UN ERROR AL GRABAR LA OFERTA DEL ARTÍCULO {0} >>> {1}", dcodigo_articulo, slinea) & vbCrLf
                        End If
                        Continue For
                    End If
                Else
                    ' Missing articles are reported and the line skipped.
                    If bimporta Then
                        sbrapport &= String.Format("EL CÓDIGO DE ARTÍCULO({0}) NO EXISTE: IMPOSIBLE CREAR OFERTA >>> {1}", dcodigo_articulo, slinea) & vbCrLf
                    End If
                    Continue For
                End If
            Else
                If bimporta Then
                    sbrapport &= String.Format("EN EL FICHERO DE OFERTAS: LA LÍNEA {0} ES MÁS PEQUEÑA DE LO NECESARIO >>> ", slineas(l)) & vbCrLf
                End If
                Continue For
            End If
        Next
        If bimporta Then
            My.Computer.FileSystem.WriteAllText(sficherorapport, sbrapport, True)
        End If
    End Sub

    ''' <summary>
    ''' Turns every .fac file in the folder q.FicheroAlbaC into one purchase delivery note in series
    ''' sserie, for the default supplier and warehouse in q. The first line of each file also
    ''' carries the supplier's note code and date, which are used to build the header. Every valid
    ''' line becomes a note line. A problem with the header, or a duplicate, discards the whole
    ''' file; a problem with one line drops only that line.
    ''' </summary>
    Public Sub ImportPurchaseNotes(ByVal q As CapaDatos.DsImportaciones.DTGalnetorRow, ByVal sserie As String)
        Dim sbrapport As String
        Dim bimporta As Boolean
        Dim sficherorapport As String
        Dim dproveedor As Decimal
        Dim dalmacen As Decimal
        Dim lco As CapaUtil.zTableAdapter
        Dim dalbac As PriceUpdater2
        Dim dalbal As PriceUpdater2
        Dim sfichero As String
        Dim sdato, slinea As String
        Dim slineas() As String
        Dim l As Integer
        Dim nfrom() As Integer
        Dim nto() As Integer
        Dim sto() As String
        Dim iindice, iindicedato As Integer
        Dim dcodigo_articulo As Decimal
        Dim scodigo_articulo As String
        Dim oal As ArticuloMantenimiento
        Dim serr As String
        Dim sfechaes As String
        Dim sigfich As System.Collections.ObjectModel.ReadOnlyCollection(Of String)
        Dim slinidfac As String
        Dim dfechal As Date
        Dim salmarticu As String
        Dim dcodigo_articulo_alba As Decimal
        Dim dcajas As Decimal
        Dim duds_caja As Decimal
        Dim dcosteneto As Decimal
        Dim dIVA As Decimal
        Dim diva_codigo As Decimal
        Dim idx As Decimal
        Dim iva_row As CapaDatos.DsIva.IvaRow
        Dim liva As CapaUtil.zTableAdapter
        Dim viva As CapaDatos.DsIva.IvaDataTable
        Dim sign As Decimal
        Dim dunidades_finales As Decimal
        Dim lf As CapaUtil.zTableAdapter
        Dim svalcr As String
        Dim aca As CapaDatos_Stocks.DsAlbaranesC.AlbaranesC_CabeceraDataTable
        Dim aca_rowc As CapaDatos_Stocks.DsAlbaranesC.AlbaranesC_CabeceraRow
        Dim lc As CapaUtil.zTableAdapter
        Dim alba_row_l As CapaDatos_Stocks.DsAlbaranesC.AlbaranesC_LineasRow
        Dim berror As Boolean

        sbrapport = ""
        bimporta = q.Rapport
        sficherorapport = q.FicheroRapport
        ' The supplier and warehouse come from q for every note, not from the files.
        dproveedor = q.AlbaCProveedor
        dalmacen = q.AlbaCAlmacen
        ' FicheroAlbaC is a folder here; if it does not exist the method ends without a report
        ' entry.
        If Not My.Computer.FileSystem.DirectoryExists(q.FicheroAlbaC) Then Exit Sub
        lco = New CapaUtil.zTableAdapter
        ReDim nfrom(13), nto(13), sto(13)
        lf = New CapaUtil.zTableAdapter
        lc = New CapaUtil.zTableAdapter
        liva = New CapaUtil.zTableAdapter
        viva = New CapaDatos.DsIva.IvaDataTable
        slinidfac = ""
        aca = New CapaDatos_Stocks.DsAlbaranesC.AlbaranesC_CabeceraDataTable
        ' dalbac builds and saves the note; dalbal is only used to obtain the next note number.
        dalbac = New PriceUpdater2(True, False)
        dalbal = New PriceUpdater2(False, False)
        ' oal is only read, to check each line's article and copy its description.
        oal = New ArticuloMantenimiento(False, False, False, False, False, False, False, False, False, False, False)

        If bimporta Then sbrapport &= "*ALBARANES DE COMPRA*" & vbCrLf

        ' Supplier and warehouse are checked once before any file is opened; either one missing
        ' aborts the whole import.
        Dim oprov As New SupplierReader
        If Not oprov.Leer(dproveedor) Then
            If bimporta Then
                sbrapport &= String.Format("EL PROVEEDOR ESPECIFICADO POR DEFECTO: {0} NO EXISTE.", dproveedor) & vbCrLf
                My.Computer.FileSystem.WriteAllText(sficherorapport, sbrapport, True)
            End If
            Exit Sub
        End If
        Dim oalm As New WarehouseLookup
        If Not oalm.Leer(dalmacen) Then
            If bimporta Then
                sbrapport &= String.Format("EL ALMACÉN ESPECIFICADO POR DEFECTO: {0} NO EXISTE.", dalmacen) & vbCrLf
                My.Computer.FileSystem.WriteAllText(sficherorapport, sbrapport, True)
            End If
            Exit Sub
        End If
        lf.Fill(viva, "*", "Iva", "", "Codigo", False, True, "")
        ' Only files ending in .fac directly in the folder are taken; subfolders are not searched.
        sigfich = My.Computer.FileSystem.GetFiles(q.FicheroAlbaC, Microsoft.VisualBasic.FileIO.SearchOption.SearchTopLevelOnly, "*.fac")
        ' Field 2 (columns 7 to 16) is the supplier's note code, field 3 (17 to 22) a 6-digit
        ' date, field 4 (23 to 30) the article, fields 5 and 6 the boxes and units per box. Field
        ' 9 is the unit price, field 11 the IVA percentage and field 12 the sign. Fields 1, 7, 8,
        ' 10 and 13 are not read, but lines must still reach column 80.
        nfrom(1) = 1 : nto(1) = 6
        nfrom(2) = 7 : nto(2) = 16
        nfrom(3) = 17 : nto(3) = 22
        nfrom(4) = 23 : nto(4) = 30
        nfrom(5) = 31 : nto(5) = 34
        nfrom(6) = 35 : nto(6) = 38
        nfrom(7) = 39 : nto(7) = 45
        nfrom(8) = 46 : nto(8) = 53
        nfrom(9) = 54 : nto(9) = 61
        nfrom(10) = 62 : nto(10) = 69
        nfrom(11) = 70 : nto(11) = 73
        nfrom(12) = 74 : nto(12) = 74
        nfrom(13) = 75 : nto(13) = 80
        iindicedato = 13
        For Each sfichero In sigfich
            ' Reset per file; if set when the line loop ends, the note is not saved.
            berror = False
            Try
                sdato = CapaUtil.zClsAplicacion.FileSystemVB6.ReadAllTextVB6(sfichero, 1252)
            Catch ex As Exception
                If bimporta Then
                    sbrapport &= String.Format("EL FICHERO DE ALBARANES DE COMPRA: {0} ES DEMASIADO GRANDE O ERRÓNEO Y NO SERÁ PROCESADO.", sfichero) & vbCrLf
                    My.Computer.FileSystem.WriteAllText(sficherorapport, sbrapport, True)
                    ' After a write in the middle of the run the buffer is emptied, so the final
                    ' append does not copy these messages a second time.
                    sbrapport = ""
                End If
                berror = True
                Continue For
            End Try
            slineas = Split(sdato, vbCrLf)
            For l = 0 To slineas.GetUpperBound(0)
                ' Short lines are reported only when they contain something; blank elements, such
                ' as the one after a final CRLF, are skipped quietly.
                If slineas(l).Length < nto(iindicedato) Then
                    If bimporta AndAlso slineas(l).Trim <> "" Then
                        sbrapport &= String.Format("EN EL FICHERO DE ALBARANES DE COMPRA: LA LÍNEA {0} ES MÁS PEQUEÑA DE LO NECESARIO >>> ", slineas(l)) & vbCrLf
                    End If
                    Continue For
                End If
                slinea = slineas(l).Trim
                If slinea = "" Then Continue For
                For iindice = 1 To iindicedato
                    sto(iindice) = slineas(l).Substring(nfrom(iindice) - 1, nto(iindice) - nfrom(iindice) + 1)
                Next iindice
                ' The header is built only from the first element of the file (index 0), so that
                ' element must pass the length and blank checks; after the header is set up, the
                ' same line goes on to be imported as the first note line.
                If l = 0 Then
                    slinidfac = sto(2)
                    ' The 6-digit date gets "20" in front, making an 8-digit year-month-day text
                    ' that is then split exactly as in the offer import.
                    sto(3) = "20" & sto(3)
                    sfechaes = sto(3).Substring(6, 2) & "/" & sto(3).Substring(4, 2) & "/" & sto(3).Substring(0, 4)
                    dfechal = CDate(sfechaes)
                    ' Single quotes in the supplier's note code are doubled before it goes into
                    ' the filter; a note with the same supplier code and the same date already
                    ' stored counts as a duplicate.
                    lc.Fill(aca, "*", "AlbaranesC_Cabecera", "Cod_Alba_Proveedor='" & slinidfac.Replace("'", "''") & "' AND " & CapaUtil.zSQL.FechaIgual("Fecha_Albaran", dfechal), "", False, True, "")
                    aca_rowc = Nothing
                    Dim qacc As DataRow()
                    qacc = aca.Select()
                    For Each aca_rowc In qacc
                        Exit For
                    Next
                    If Not aca_rowc Is Nothing Then
                        If bimporta Then
                            sbrapport &= String.Format("EL FICHERO DE ALBARANES DE COMPRA: {0} CON FECHA {1} Y CÓDIGO DE ALBARÁN DE PROVEEDOR {2} YA EXISTE. NO SERÁ PROVESADO.", sfichero, dfechal, slinidfac) & vbCrLf
                        End If
                        berror = True
                        ' Exit For leaves the line loop for this file; berror then stops the save,
                        ' so nothing from the file is written.
                        Exit For
                    End If
                    ' dcodigo_articulo is reused here to hold the new note number; a result of 0
                    ' means no number is available and the file is discarded.
                    dcodigo_articulo = dalbal.SiguienteNumero(sserie, "")
                    If dcodigo_articulo = 0 Then
                        If bimporta Then
                            sbrapport &= String.Format("IMPOSIBLE CREAR EL ALBARÁN DE COMPRA {0}: NO ES POSIBLE PUES O SE HA LLEGADO AL LÍMITE O SE SOBREESCRIBIRÍAN ALBARANES >>> {1}", slinidfac, slinea) & vbCrLf
                        End If
                        berror = True
                        Exit For
                    End If
                    RaiseEvent StatusReported("CREANDO ALBARÁN DE COMPRA: " & sserie & "-" & dcodigo_articulo)
                    ' Starts a fresh note in dalbac, replacing anything left from the previous
                    ' file, before the header fields are set.
                    dalbac.Nuevo(sserie, dcodigo_articulo)
                    dalbac.Cabecera.Cod_Proveedor = dproveedor
                    dalbac.Cabecera.Fecha_Albaran = dfechal
                    dalbac.Cabecera.Fecha_Entrega = dfechal
                    dalbac.Cabecera.Cod_Alba_Proveedor = slinidfac
                    dalbac.Cabecera.Cod_Almacen = dalmacen
                    dalbac.Cabecera.Tipo_Albaran = 1
                    dalbac.Cabecera.IVA_Exento = False
                    dalbac.RellenaNulosCabecera()
                    svalcr = dalbac.ListaErroresValidacion()
                    If svalcr <> "" Then
                        If bimporta Then
                            sbrapport &= String.Format("EL ALBARÁN DE COMPRA {0} TIENE LOS SIGUIENTES ERRORES DE VALIDACIÓN: {1} >>> {2}", slinidfac, svalcr, slinea) & vbCrLf
                        End If
                        berror = True
                        Exit For
                    End If
                    ' Line counter for the new note; it is increased only when a line is actually
                    ' added, so line numbers have no gaps even when lines are rejected.
                    idx = 0
                End If
                ' The article code is checked like in the other imports, and the article must
                ' exist and be inventory-tracked.
                If Not CapaUtil.zRutinas.IsNumericoPuro(sto(4)) Then
                    If bimporta Then
                        sbrapport &= String.Format("EL CÓDIGO DEL ARTÍCULO {0} NO ES UN NÚMERO ENTERO >>> {1}", sto(4), slinea) & vbCrLf
                    End If
                    Continue For
                End If
                scodigo_articulo = sto(4)
                scodigo_articulo = scodigo_articulo.TrimStart("0"c)
                If Not CapaUtil.zDecimales.TryParseRenverel(scodigo_articulo, dcodigo_articulo_alba) Then
                    If bimporta Then
                        sbrapport &= String.Format("EL CÓDIGO DEL ARTÍCULO {0} NO ES VÁLIDO >>> {1}", scodigo_articulo, slinea) & vbCrLf
                    End If
                    Continue For
                End If
                If dcodigo_articulo_alba <= 0 Then
                    If bimporta Then
                        sbrapport &= String.Format("EL CÓDIGO DEL ARTÍCULO {0} DEBE SER MAYOR QUE CERO >>> {1}", scodigo_articulo, slinea) & vbCrLf
                    End If
                    Continue For
                End If
                If Not oal.Leer(dcodigo_articulo_alba) Then
                    If bimporta Then
                        sbrapport &= String.Format("EL ARTÍCULO {0} NO EXISTE >>> {1}", scodigo_articulo, slinea) & vbCrLf
                    End If
                    Continue For
                End If
                If Not oal.Article.Es_Inventariable Then
                    If bimporta Then
                        sbrapport &= String.Format("EL ARTÍCULO ESPECIFICADO: {0} NO ES INVENTARIABLE.", dcodigo_articulo_alba) & vbCrLf
                    End If
                    Continue For
                End If
                ' The article's current description is copied into the note line.
                salmarticu = oal.Article.Descripcion
                If Not CapaUtil.zRutinas.IsNumericoPuro(sto(5)) Then
                    If bimporta Then
                        sbrapport &= String.Format("EL CAMPO 'CAJAS' {0} NO ES UN NÚMERO ENTERO >>> {1}", sto(5), slinea) & vbCrLf
                    End If
                    Continue For
                End If
                scodigo_articulo = sto(5)
                scodigo_articulo = scodigo_articulo.TrimStart("0"c)
                ' Leading zeros are stripped and an all-zero field becomes "0", so CInt receives
                ' "0" instead of an empty string; "0012" gives 12.
                If scodigo_articulo = "" Then scodigo_articulo = "0"
                dcajas = CInt(scodigo_articulo)
                If Not CapaUtil.zRutinas.IsNumericoPuro(sto(6)) Then
                    If bimporta Then
                        sbrapport &= String.Format("EL CAMPO 'UDS/CAJA' {0} NO ES UN NÚMERO ENTERO >>> {1}", sto(6), slinea) & vbCrLf
                    End If
                    Continue For
                End If
                scodigo_articulo = sto(6)
                scodigo_articulo = scodigo_articulo.TrimStart("0"c)
                If scodigo_articulo = "" Then scodigo_articulo = "0"
                duds_caja = CInt(scodigo_articulo)

                ' The sign field is one character: a space means positive, "-" negative; anything
                ' else rejects the line.
                If sto(12) <> " " AndAlso sto(12) <> "-" Then
                    If bimporta Then
                        sbrapport &= String.Format("EL CAMPO DE SIGNO {0} ES INCORRECTO >>> {1}", sto(12), slinea) & vbCrLf
                    End If
                    Continue For
                End If
                If sto(12) = "-" Then
                    sign = -1
                Else
                    sign = 1
                End If
                ' Example: 3 boxes of 12 with sign "-" give -36 units.
                dunidades_finales = sign * dcajas * duds_caja

                If Not CapaUtil.zRutinas.IsNumericoPuro(sto(9)) Then
                    If bimporta Then
                        sbrapport &= String.Format("EL CAMPO 'PRECIO UNITARIO' {0} NO ES UN NÚMERO ENTERO >>> {1}", sto(9), slinea) & vbCrLf
                    End If
                    Continue For
                End If
                scodigo_articulo = sto(9)
                ' The 8-digit price is split after the sixth digit, stripped of leading zeros and
                ' joined again; "00012345" becomes "123.45" and then "12345", and "00000045"
                ' becomes "0.45" and then "045", before PrecioDesdeDigitos converts it.
                scodigo_articulo = scodigo_articulo.Substring(0, 6) & "." & scodigo_articulo.Substring(6, 2)
                scodigo_articulo = scodigo_articulo.TrimStart("0"c)
                If scodigo_articulo.Substring(0, 1) = "." Then scodigo_articulo = "0" & scodigo_articulo
                scodigo_articulo = scodigo_articulo.Replace(".", "")
                dcosteneto = GalnetorImporter.PrecioDesdeDigitos(scodigo_articulo)

                If Not CapaUtil.zRutinas.IsNumericoPuro(sto(11)) Then
                    If bimporta Then
                        sbrapport &= String.Format("EL CAMPO 'IVA' {0} NO ES UN NÚMERO ENTERO >>> {1}", sto(11), slinea) & vbCrLf
                    End If
                    Continue For
                End If
                scodigo_articulo = sto(11)
                ' The 4-digit IVA is treated the same way after the second digit: "2100" gives
                ' "2100", "0400" gives "4.00" and then "400", and "0000" gives "000".
                scodigo_articulo = scodigo_articulo.Substring(0, 2) & "." & scodigo_articulo.Substring(2, 2)
                scodigo_articulo = scodigo_articulo.TrimStart("0"c)
                If scodigo_articulo.Substring(0, 1) = "." Then scodigo_articulo = "0" & scodigo_articulo
                scodigo_articulo = scodigo_articulo.Replace(".", "")
                dIVA = GalnetorImporter.PrecioDesdeDigitos(scodigo_articulo)

                ' Fills viva with the rows whose Iva equals the parsed percentage; the first row
                ' returned gives the IVA code, and no row rejects the line.
                liva.Fill(viva, "*", "Iva", "Iva=" & CapaUtil.zSQL.Numero(dIVA), "", False, True, "")
                iva_row = Nothing
                Dim qiva As DataRow()
                qiva = viva.Select()
                For Each iva_row In qiva
                    Exit For
                Next
                If Not iva_row Is Nothing Then
                    diva_codigo = iva_row.Codigo
                Else
                    If bimporta Then
                        sbrapport &= String.Format("EL 'IVA' INDICADO EN LA LÍNEA: {0}%, NO EXISTE >>> {1}", sto(11), slinea) & vbCrLf
                    End If
                    Continue For
                End If

                ' The new line gets the series and number from the header built for this file, and
                ' the line's warehouse is the default one.
                alba_row_l = dalbac.Lin(1).NewRow
                alba_row_l.Serie_Albaran = sserie
                alba_row_l.Codigo = dalbac.Cabecera.Codigo
                idx += 1
                alba_row_l.Linea = CInt(idx)
                alba_row_l.Cod_Articulo = dcodigo_articulo_alba
                alba_row_l.Descripcion_Articulo = salmarticu
                ' duds_caja is reused to hold the units after FUdsAlmacen; the signed total, not
                ' the box count, is what goes into Uds.
                duds_caja = CapaUtil.zDecimales.FUdsAlmacen(dunidades_finales)
                alba_row_l.Uds = duds_caja
                alba_row_l.Precio = dcosteneto
                alba_row_l.Dto = 0
                alba_row_l.Cod_IVA = diva_codigo
                alba_row_l.Por_IVA = dIVA
                alba_row_l.Uds_Regaladas = 0
                alba_row_l.Coeficiente = 1
                alba_row_l.Indice_Coeficiente = 1
                alba_row_l.Cod_Almacen = dalmacen
                dalbac.Lin(1).Rows.Add(alba_row_l)
            Next
            ' A header failure or duplicate skips validation and saving; messages are kept for the
            ' final report.
            If berror Then Continue For
            ' The whole note, header and lines, is validated again before saving; errors discard
            ' the file.
            serr = dalbac.ListaErroresValidacion()
            If serr <> "" Then
                If bimporta Then
                    sbrapport &= String.Format("INTENTANDO CREAR EL ALBARÁN {0} SE HAN PRODUCIDO LOS SIGUIENTES ERRORES DE VALIDACIÓN: {1}", slinidfac, serr) & vbCrLf
                End If
                Continue For
            End If
            ' A failed save is reported and the loop moves on to the next file.
            If dalbac.Grabar(False, True, True, True) Then
            Else
                If bimporta Then
                    sbrapport &= String.Format("INTENTANDO GRABAR EL ALBARÁN {0} SE HAN PRODUCIDO LOS SIGUIENTES ERRORES DE VALIDACIÓN: {1}", slinidfac, serr) & vbCrLf
                End If
                berror = True
                Continue For
            End If
        Next
        ' Messages gathered since the last intermediate write are appended to the report in one
        ' go.
        If bimporta Then My.Computer.FileSystem.WriteAllText(sficherorapport, sbrapport, True)

    End Sub


End Class
