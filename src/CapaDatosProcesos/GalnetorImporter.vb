' Imports fixed-width text files into the article and purchase delivery note data: articles,
' alternative codes, price offers, and a folder of delivery note files. Each public import takes
' its file paths, defaults and report switch from one DTGalnetor2Row, reads its file as code page
' 1252 text, splits it on CR LF, and cuts each line into fields by 1-based inclusive column
' ranges. Fields are validated in a fixed order, and the first failure skips the line, adding a
' note to the report text held in Detalle. Records are read and saved through
' ArticuloMantenimiento or PriceUpdater2 objects that are reused across lines, and Progress is
' raised along the way. When Rapport is set, the report text is appended to FicheroRapport when a
' run stops early or finishes.
Partial Public Class GalnetorImporter

    ''' <summary>
    ''' Amount of a digits-only field with two implied decimals: "12345" is 123.45.
    ''' </summary>
    Friend Shared Function PrecioDesdeDigitos(ByVal pDigitos As String) As Decimal
        ' Every amount with two implied decimals goes through here, including the IVA percentage
        ' in delivery notes. Callers either check the digits with IsNumericoPuro first or rebuild
        ' a digits-only string, so for example "0400" reaches this function as "400" and becomes
        ' 4.00.
        Return CapaUtil.zDecimales.CDecRenverel(pDigitos, 0) / 100
    End Function

    Public Delegate Sub MessageHandler(ByVal mensaje As String)

    ''' <summary>
    ''' ImportArticles, ImportAlternativeCodes and ImportOffers raise this for each parsed line
    ''' before they look the article up, so it also fires for lines that then fail on a missing or
    ''' protected article. ImportDeliveryNotes raises it once for each new delivery note.
    ''' </summary>
    Public Event Progress As MessageHandler

#Region "Artículos"
    ''' <summary>
    ''' Creates an article for each valid line of FicheroArticulos, or overwrites an existing one
    ''' when SobreArticulos allows it. Before any line is read, it checks that the default family,
    ''' subfamily and department exist and that each of the five IVA percentages has a row in the
    ''' Iva table. Any miss appends the report so far and returns without importing anything. When
    ''' the file does not exist, the sub does nothing and writes no report.
    ''' </summary>
    Public Sub ImportArticles(ByVal pRow As CapaDatos.DsImportaciones.DTGalnetor2Row)
        Dim Detalle As String = ""

        Dim Rapport As Boolean = pRow.Rapport
        Dim FicheroRapport As String = pRow.FicheroRapport
        Dim FicheroArticulos As String = pRow.FicheroArticulos
        Dim ArtFamilia As Decimal = pRow.ArtFamilia
        Dim ArtSubfamilia As Decimal = pRow.ArtSubfamilia
        Dim ArtDepartamento As Decimal = pRow.ArtDepartamento
        ' Decides whether an article code that Leer already finds is updated with the line's data
        ' or only reported as existing.
        Dim SobreArticulos As Boolean = pRow.SobreArticulos

        ' These are the tax percentages for the five one-letter rate codes that column 58 of a
        ' line can carry. Each one is resolved to an Iva.Codigo below, before any line is parsed.
        Dim IvaN As Decimal = pRow.IvaN
        Dim IvaR As Decimal = pRow.IvaR
        Dim IvaL As Decimal = pRow.IvaL
        Dim IvaE As Decimal = pRow.IvaE
        Dim IvaSS As Decimal = pRow.IvaSS

        If My.Computer.FileSystem.FileExists(FicheroArticulos) Then

            Dim a As New CapaUtil.zTableAdapter
            Dim ta As New CapaUtil.zTableAdapter
            Dim RowIva As CapaDatos.DsIva.IvaRow
            Dim tiva As New CapaUtil.zTableAdapter
            Dim dtiva As CapaDatos.DsIva.IvaDataTable = New CapaDatos.DsIva.IvaDataTable
            Dim dt As CapaDatos.DsIva.IvaDataTable = New CapaDatos.DsIva.IvaDataTable
            Dim sqlIva As String

            Dim NomFichero As String = FicheroArticulos

            Dim Texto As String
            Dim IDLinea As Integer

            ' Index 0 of the three field arrays is unused. Fields are numbered 1 to 14, and each
            ' field's bounds are 1-based inclusive columns.
            Dim IniCampo(0 To 14) As Integer
            Dim FinCampo(0 To 14) As Integer
            Dim ValorCampo(0 To 14) As String

            Dim Descripcion As String
            Dim Coste As Decimal
            Dim Precio As Decimal

            Dim Codigo_IVA_Venta As Decimal

            Dim Codigo As Decimal = 0
            Dim IdCampoMaximo As Integer

            Dim CodigoIvaNZN As Decimal
            Dim CodigoIvaRZN As Decimal
            Dim CodigoIvaLZN As Decimal
            Dim CodigoIvaEZN As Decimal
            Dim CodigoIvaSSZN As Decimal

            ' A single ArticuloMantenimiento serves every line. Each line first calls Leer on it,
            ' and calls Nuevo when Leer finds nothing, before any field is assigned.
            Dim c As New ArticuloMantenimiento(False, False, True, False, False, False, False, False, False, False, False)

            ' Detalle holds the whole report in memory. It reaches FicheroRapport only through
            ' WriteAllText with append set to True, either at an early return or after the last
            ' line, so earlier runs are kept in the file.
            If Rapport Then
                Detalle &= "*ARTÍCULOS*" & Chr(13) + Chr(10)
            End If

            ' The default family, subfamily and department are written into every imported
            ' article. A missing one therefore stops the whole import before the file is even
            ' read.
            If Not (New FamilyLookup).Leer(ArtFamilia) Then
                If Rapport Then
                    Detalle &= String.Format("LA FAMILIA ESPECIFICADA POR DEFECTO: {0} NO EXISTE.", ArtFamilia) & Chr(13) + Chr(10)
                    My.Computer.FileSystem.WriteAllText(FicheroRapport, Detalle, True)
                End If
                Return
            End If

            If Not (New SubfamilyLookup).Leer(ArtSubfamilia) Then
                If Rapport Then
                    Detalle &= String.Format("LA SUBFAMILIA ESPECIFICADA POR DEFECTO: {0} NO EXISTE.", ArtSubfamilia) & Chr(13) + Chr(10)
                    My.Computer.FileSystem.WriteAllText(FicheroRapport, Detalle, True)
                End If
                Return
            End If

            If Not (New DepartmentLookup(False, False)).Leer(ArtDepartamento) Then
                If Rapport Then
                    Detalle &= String.Format("EL DEPARTAMENTO ESPECIFICADO POR DEFECTO: {0} NO EXISTE.", ArtDepartamento) & Chr(13) + Chr(10)
                    My.Computer.FileSystem.WriteAllText(FicheroRapport, Detalle, True)
                End If
                Return
            End If

            'IVA
            ta.Fill(dtiva, "*", "Iva", "", "Codigo", False, True, "")

            ' The Iva table was loaded once into dtiva, and each percentage is matched in memory
            ' with DataTable.Select. The Decimal is concatenated into the filter as text, so an
            ' IvaN of 21 gives the filter Iva='21'.
            sqlIva = "Iva='" & IvaN & "'"
            RowIva = Nothing
            ' Only the first row that Select returns is kept. RowIva stays Nothing when nothing
            ' matches.
            For Each DrIva As CapaDatos.DsIva.IvaRow In dtiva.Select(sqlIva)
                RowIva = DrIva
                Exit For
            Next
            If Not RowIva Is Nothing Then
                CodigoIvaNZN = RowIva.Codigo
            Else
                If Rapport Then
                    Detalle &= String.Format("ALGUNO DE LOS IVA'S NECESARIOS NO EXISTE EN LA TABLA DE IVA.") & Chr(13) + Chr(10)
                    My.Computer.FileSystem.WriteAllText(FicheroRapport, Detalle, True)
                End If
                ' A missing rate aborts the whole import, because any line could use that letter.
                ' All five lookups share the same report message.
                Return
            End If

            ' Resolves IvaR in the same way and keeps the result for lines whose column 58 is R.
            sqlIva = "Iva='" & IvaR & "'"
            RowIva = Nothing
            For Each DrIva As CapaDatos.DsIva.IvaRow In dtiva.Select(sqlIva)
                RowIva = DrIva
                Exit For
            Next
            If Not RowIva Is Nothing Then
                CodigoIvaRZN = RowIva.Codigo
            Else
                If Rapport Then
                    Detalle &= String.Format("ALGUNO DE LOS IVA'S NECESARIOS NO EXISTE EN LA TABLA DE IVA.") & Chr(13) + Chr(10)
                    My.Computer.FileSystem.WriteAllText(FicheroRapport, Detalle, True)
                End If
                Return
            End If

            ' Resolves IvaL in the same way and keeps the result for lines with the letter L.
            sqlIva = "Iva='" & IvaL & "'"
            RowIva = Nothing
            For Each DrIva As CapaDatos.DsIva.IvaRow In dtiva.Select(sqlIva)
                RowIva = DrIva
                Exit For
            Next
            If Not RowIva Is Nothing Then
                CodigoIvaLZN = RowIva.Codigo
            Else
                If Rapport Then
                    Detalle &= String.Format("ALGUNO DE LOS IVA'S NECESARIOS NO EXISTE EN LA TABLA DE IVA.") & Chr(13) + Chr(10)
                    My.Computer.FileSystem.WriteAllText(FicheroRapport, Detalle, True)
                End If
                Return
            End If

            ' Resolves IvaE in the same way and keeps the result for lines with the letter E.
            sqlIva = "Iva='" & IvaE & "'"
            RowIva = Nothing
            For Each DrIva As CapaDatos.DsIva.IvaRow In dtiva.Select(sqlIva)
                RowIva = DrIva
                Exit For
            Next
            If Not RowIva Is Nothing Then
                CodigoIvaEZN = RowIva.Codigo
            Else
                If Rapport Then
                    Detalle &= String.Format("ALGUNO DE LOS IVA'S NECESARIOS NO EXISTE EN LA TABLA DE IVA.") & Chr(13) + Chr(10)
                    My.Computer.FileSystem.WriteAllText(FicheroRapport, Detalle, True)
                End If
                Return
            End If

            ' Resolves IvaSS in the same way and keeps the result for lines with the letter S.
            sqlIva = "Iva='" & IvaSS & "'"
            RowIva = Nothing
            For Each DrIva As CapaDatos.DsIva.IvaRow In dtiva.Select(sqlIva)
                RowIva = DrIva
                Exit For
            Next
            If Not RowIva Is Nothing Then
                CodigoIvaSSZN = RowIva.Codigo
            Else
                If Rapport Then
                    Detalle &= String.Format("ALGUNO DE LOS IVA'S NECESARIOS NO EXISTE EN LA TABLA DE IVA.") & Chr(13) + Chr(10)
                    My.Computer.FileSystem.WriteAllText(FicheroRapport, Detalle, True)
                End If
                Return
            End If

            ' Only the file read is guarded. An exception while reading is reported as a file that
            ' is too large or wrong, and it ends the import. Problems found later are handled line
            ' by line.
            Try

                ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                'CARGA DEL FICHERO DE ARTÍCULOS
                ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                Texto = CapaUtil.zClsAplicacion.FileSystemVB6.ReadAllTextVB6(NomFichero, 1252)
            Catch ex As Exception

                If Rapport Then
                    Detalle &= String.Format("EL FICHERO DE ARTÍCULOS: {0} ES DEMASIADO GRANDE O ERRÓNEO.", NomFichero) & Chr(13) + Chr(10)
                    My.Computer.FileSystem.WriteAllText(FicheroRapport, Detalle, True)
                End If
                Return
            End Try

            ''''''''''''''''''''''''''''''''''
            'PARSING
            ''''''''''''''''''''''''''''''''''
            IniCampo(1) = 1 : FinCampo(1) = 8    'Código
            IniCampo(2) = 9 : FinCampo(2) = 48   'Descripción
            IniCampo(3) = 49 : FinCampo(3) = 52
            IniCampo(4) = 53 : FinCampo(4) = 56
            IniCampo(5) = 57 : FinCampo(5) = 57
            IniCampo(6) = 58 : FinCampo(6) = 58  'Código de IVA de Venta
            IniCampo(7) = 59 : FinCampo(7) = 66
            IniCampo(8) = 67 : FinCampo(8) = 73
            IniCampo(9) = 74 : FinCampo(9) = 80
            IniCampo(10) = 81 : FinCampo(10) = 87
            IniCampo(11) = 88 : FinCampo(11) = 95
            IniCampo(12) = 96 : FinCampo(12) = 103
            IniCampo(13) = 104 : FinCampo(13) = 104
            IniCampo(14) = 105 : FinCampo(14) = 105
            ' IdCampoMaximo is the last field index. The end column of that field, 105, is both
            ' the minimum line length checked below and the upper bound of the cutting loop.
            ' Fields 3 to 5, 7, 9 and 11 to 14 are cut but never read afterwards.
            IdCampoMaximo = 14


            Dim VectorPoco() As String
            Dim K As Integer

            ' Lines are split on CR LF only. A trailing CR LF at the end of the file produces a
            ' final empty element, which fails the length check just like any other short line.
            VectorPoco = Split(Texto, Chr(13) & Chr(10))

            For K = 0 To VectorPoco.GetUpperBound(0)

                ' The minimum accepted length is FinCampo(IdCampoMaximo), here 105
                ' characters.
                If VectorPoco(K).Length < FinCampo(IdCampoMaximo) Then
                    If Rapport Then
                        Detalle &= String.Format("EN EL FICHERO DE ARTÍCULOS: LA LÍNEA {0} ES MÁS PEQUEÑA DE LO NECESARIO >>> ", VectorPoco(K)) & Chr(13) + Chr(10)
                    End If
                    Continue For
                End If

                ' The trimmed text is used only for the blank test and for the report entries.
                ' Fields are cut from the untrimmed line, so leading spaces do not shift the
                ' column positions.
                Dim TextoLinea As String = VectorPoco(K).Trim
                If TextoLinea = "" Then Continue For

                For IDLinea = 1 To IdCampoMaximo
                    ' Substring takes a 0-based start of IniCampo minus 1 and a length of FinCampo
                    ' minus IniCampo plus 1, so field 2 (columns 9 to 48) is Substring(8, 40).
                    ' Values are not trimmed here, so Descripcion keeps any trailing padding.
                    ValorCampo(IDLinea) = VectorPoco(K).Substring(IniCampo(IDLinea) - 1, FinCampo(IDLinea) - IniCampo(IDLinea) + 1)
                Next IDLinea

                ' Field 1 must pass IsNumericoPuro and then TryParseRenverel into Codigo. Unlike
                ' the other imports, leading zeros are not stripped from it before parsing.
                If Not CapaUtil.zRutinas.IsNumericoPuro(ValorCampo(1)) Then
                    If Rapport Then
                        Detalle &= String.Format("EL CÓDIGO {0} NO ES UN NÚMERO ENTERO >>> {1}", ValorCampo(1), TextoLinea) & Chr(13) + Chr(10)
                    End If
                    Continue For
                End If

                If Not CapaUtil.zDecimales.TryParseRenverel(ValorCampo(1), Codigo) Then
                    If Rapport Then
                        Detalle &= String.Format("EL CÓDIGO {0} NO ES VÁLIDO >>> {1}", ValorCampo(1), TextoLinea) & Chr(13) + Chr(10)
                    End If
                    Continue For
                End If


                ' Zero and negative codes are refused, so a line whose code field is all zeros is
                ' skipped with a report entry.
                If Codigo <= 0 Then
                    If Rapport Then
                        Detalle &= String.Format("EL CÓDIGO {0} DEBE SER MAYOR QUE CERO >>> {1}", ValorCampo(1), TextoLinea) & Chr(13) + Chr(10)
                    End If
                    Continue For
                End If

                Descripcion = ValorCampo(2)


                ' The one-letter code in column 58 chooses among the five Iva codes resolved
                ' above. Any other character, including a blank, skips the line.
                Select Case ValorCampo(6)
                    Case "N"
                        Codigo_IVA_Venta = CodigoIvaNZN
                    Case "R"
                        Codigo_IVA_Venta = CodigoIvaRZN
                    Case "L"
                        Codigo_IVA_Venta = CodigoIvaLZN
                    Case "E"
                        Codigo_IVA_Venta = CodigoIvaEZN
                    Case "S"
                        Codigo_IVA_Venta = CodigoIvaSSZN
                    Case Else
                        If Rapport Then
                            Detalle &= String.Format("CÓDIGO DE IVA INVÁLIDO: {0} >>> {1}", ValorCampo(6), TextoLinea) & Chr(13) + Chr(10)
                        End If
                        Continue For
                End Select


                ' Field 8 (columns 67 to 73) is the cost and field 10 (columns 81 to 87) is the
                ' sale price. Both are seven digits with two implied decimals, so 0001995 gives
                ' 19.95.
                If Not CapaUtil.zRutinas.IsNumericoPuro(ValorCampo(8)) Then
                    If Rapport Then
                        Detalle &= String.Format("EL CAMPO DE PRECIO DE COSTE ({0}) NO TIENE UN FORMATO VÁLIDO >>> {1}", ValorCampo(8), TextoLinea) & Chr(13) + Chr(10)
                    End If
                    Continue For
                Else
                    Coste = PrecioDesdeDigitos(ValorCampo(8))
                End If

                If Not CapaUtil.zRutinas.IsNumericoPuro(ValorCampo(10)) Then
                    If Rapport Then
                        Detalle &= String.Format("EL CAMPO DE PRECIO DE VENTA ({0}) NO TIENE UN FORMATO VÁLIDO >>> {1}", ValorCampo(10), TextoLinea) & Chr(13) + Chr(10)
                    End If
                    Continue For
                Else
                    Precio = PrecioDesdeDigitos(ValorCampo(10))
                End If

                ' Progress is raised before the existence check, so it also fires for articles
                ' that end up not being overwritten.
                RaiseEvent Progress("CREANDO ARTÍCULO: " & Codigo)


                ' A True from Leer means the code already exists, and c then holds that article
                ' for the update branch.
                If c.Leer(Codigo) Then

                    'El artículo ya existe. Controlamos si se autoriza sobreescritura.
                    If SobreArticulos Then

                        ' Today's date at midnight becomes the last modification date.
                        c.Article.FechaUltimaModificacion = New Date(Date.Today.Year, Date.Today.Month, Date.Today.Day, 0, 0, 0)

                        ' The label and price change flags compare the new price against the
                        ' stored PVP1 to PVP5 before those prices are overwritten below, so a flag
                        ' is set only for a level whose price really changes. Moving these lines
                        ' after the assignments would leave every flag unset.
                        If Precio <> c.Article.PVP1 Then c.Article.ArticuloModificado = True : c.Article.Es_Modificado_Etiquetas = True
                        If Precio <> c.Article.PVP1 Then c.Article.Es_Modificado_Etiquetas_PrecioDto_1 = True
                        If Precio <> c.Article.PVP2 Then c.Article.Es_Modificado_Etiquetas_PrecioDto_2 = True
                        If Precio <> c.Article.PVP3 Then c.Article.Es_Modificado_Etiquetas_PrecioDto_3 = True
                        If Precio <> c.Article.PVP4 Then c.Article.Es_Modificado_Etiquetas_PrecioDto_4 = True
                        If Precio <> c.Article.PVP5 Then c.Article.Es_Modificado_Etiquetas_PrecioDto_5 = True

                        ' Every overwritten article gets the default family, subfamily and
                        ' department. The line's sale IVA code is used for both the purchase and
                        ' the sale IVA.
                        c.Article.CodFamilia = ArtFamilia
                        c.Article.CodSubfamilia = ArtSubfamilia
                        c.Article.Cod_Depto_Venta = ArtDepartamento
                        c.Article.Descripcion = Descripcion
                        c.Article.Cod_IVA_Compra = Codigo_IVA_Venta
                        c.Article.Codigo_IVA_Venta = Codigo_IVA_Venta
                        c.Article.UPC = Coste
                        ' The single sale price fills all five price levels, which keeps the
                        ' comparison above meaningful on the next import.
                        c.Article.PVP1 = Precio
                        c.Article.PVP2 = Precio
                        c.Article.PVP3 = Precio
                        c.Article.PVP4 = Precio
                        c.Article.PVP5 = Precio
                        c.Article.Es_Inventariable = True
                        c.Article.Es_Vendible = True
                        c.Article.Es_Articulo_Vendible_TPV = True
                        c.Article.Emitir_Etiqueta = True
                        c.Article.Descripcion_Ticket = Descripcion
                        c.Article.Descripcion_Display = Descripcion
                        ' RellenaNulosCabecera is called after all header assignments and before
                        ' ListaErroresValidacion, so validation sees the final header.
                        c.RellenaNulosCabecera()

                        ' Also writes the cost into the first row of Lin(3), read as an
                        ' Articulos_CoeficientesRow. That table must already hold a row here, or
                        ' Rows(0) throws. On this update path the value is set before validation.
                        CType(c.Lin(3).Rows(0), CapaDatos.DsArticulos.Articulos_CoeficientesRow).UPC = Coste
                        Dim Validacion As String
                        ' An empty ListaErroresValidacion means the article is valid. Otherwise
                        ' the error text is copied into the report and nothing is saved for this
                        ' line.
                        Validacion = c.ListaErroresValidacion
                        If Validacion.Length = 0 Then
                            ' A False from Grabar is reported but does not stop the loop, so the
                            ' next line is still processed.
                            If Not c.Grabar(False, True, True, True) Then
                                If Rapport Then
                                    Detalle &= String.Format("AL INTENTAR GRABAR EL ARTÍCULO {0}, SE HA PRODUCIDO UN ERROR >>> {1}", Codigo, TextoLinea) & Chr(13) + Chr(10)
                                End If
                            End If
                        Else
                            If Rapport Then
                                Detalle &= String.Format("EL ARTÍCULO {0} TIENE LOS SIGUIENTES ERRORES DE VALIDACIÓN: {1} >>> {2}", Codigo, Validacion, TextoLinea) & Chr(13) + Chr(10)
                            End If
                        End If
                    Else
                        If Rapport Then
                            ' With overwriting not allowed, an existing article is left untouched
                            ' and only reported.
                            Detalle &= String.Format("EL ARTÍCULO {0} YA EXISTE Y NO SE HA AUTORIZADO SU SOBREESCRITURA >>> {1}", Codigo, TextoLinea) & Chr(13) + Chr(10)
                        End If
                    End If
                Else

                    'El artículo no existe. Lo creamos
                    c.Nuevo(Codigo)
                    ' Nuevo has prepared c for the new code. From here the fields mirror the
                    ' update branch, except that every change flag is set unconditionally, because
                    ' there is no earlier price to compare.
                    c.Article.FechaUltimaModificacion = New Date(Date.Today.Year, Date.Today.Month, Date.Today.Day, 0, 0, 0)

                    c.Article.ArticuloModificado = True : c.Article.Es_Modificado_Etiquetas = True
                    c.Article.Es_Modificado_Etiquetas_PrecioDto_1 = True
                    c.Article.Es_Modificado_Etiquetas_PrecioDto_2 = True
                    c.Article.Es_Modificado_Etiquetas_PrecioDto_3 = True
                    c.Article.Es_Modificado_Etiquetas_PrecioDto_4 = True
                    c.Article.Es_Modificado_Etiquetas_PrecioDto_5 = True

                    c.Article.CodFamilia = ArtFamilia
                    c.Article.CodSubfamilia = ArtSubfamilia
                    c.Article.Cod_Depto_Venta = ArtDepartamento
                    c.Article.Descripcion = Descripcion
                    c.Article.Cod_IVA_Compra = Codigo_IVA_Venta
                    c.Article.Codigo_IVA_Venta = Codigo_IVA_Venta
                    c.Article.UPC = Coste
                    c.Article.PVP1 = Precio
                    c.Article.PVP2 = Precio
                    c.Article.PVP3 = Precio
                    c.Article.PVP4 = Precio
                    c.Article.PVP5 = Precio
                    c.Article.Es_Inventariable = True
                    c.Article.Es_Vendible = True
                    c.Article.Es_Articulo_Vendible_TPV = True
                    c.Article.Emitir_Etiqueta = True
                    c.Article.Descripcion_Ticket = Descripcion
                    c.Article.Descripcion_Display = Descripcion

                    c.RellenaNulosCabecera()
                    Dim Validacion As String
                    Validacion = c.ListaErroresValidacion
                    If Validacion.Length = 0 Then
                        ' On the new-article path, the cost goes into the first Lin(3) row only
                        ' after validation has passed. Rows(0) must exist once Nuevo and
                        ' RellenaNulosCabecera have run.
                        CType(c.Lin(3).Rows(0), CapaDatos.DsArticulos.Articulos_CoeficientesRow).UPC = Coste

                        If Not c.Grabar(False, True, True, True) Then
                            If Rapport Then
                                Detalle &= String.Format("AL INTENTAR GRABAR EL ARTÍCULO {0}, SE HA PRODUCIDO UN ERROR >>> {1}", Codigo, TextoLinea) & Chr(13) + Chr(10)
                            End If
                        End If
                    Else
                        If Rapport Then
                            Detalle &= String.Format("EL ARTÍCULO {0} TIENE LOS SIGUIENTES ERRORES DE VALIDACIÓN: {1} >>> {2}", Codigo, Validacion, TextoLinea) & Chr(13) + Chr(10)
                        End If
                    End If
                End If
            Next K
            ' The report is appended once, after the last line. Unless an early return happened,
            ' nothing from this run has been written before this point.
            If Rapport Then
                My.Computer.FileSystem.WriteAllText(FicheroRapport, Detalle, True)
            End If
        End If

        ' The early Returns above bypass this point, and a missing file reaches it without any
        ' report.
        Return

    End Sub


    ''' <summary>
    ''' Adds one alternative code with Tipo 3 to an existing article for each valid line of
    ''' FicheroAlternativos. Field 1 is the article code and field 2 the alternative code, and both
    ''' are trimmed and stripped of leading zeros before parsing. A line is refused when the
    ''' alternative equals the article code, is itself an article code, or is already stored with
    ''' Tipo 2 or 3.
    ''' </summary>
    Public Sub ImportAlternativeCodes(ByVal pRow As CapaDatos.DsImportaciones.DTGalnetor2Row)
        Dim Detalle As String = ""

        Dim Rapport As Boolean = pRow.Rapport
        Dim FicheroRapport As String = pRow.FicheroRapport
        Dim FicheroAlternativos As String = pRow.FicheroAlternativos

        If My.Computer.FileSystem.FileExists(FicheroAlternativos) Then

            Dim a As New CapaUtil.zTableAdapter
            Dim rowAlter As CapaDatos.DsArticulos.Articulos_AlternativosRow

            Dim NomFichero As String = FicheroAlternativos

            Dim Texto As String
            Dim IDLinea As Integer
            Dim K As Integer
            Dim ValorAux As String

            Dim IniCampo(0 To 3) As Integer
            Dim FinCampo(0 To 3) As Integer
            Dim ValorCampo(0 To 3) As String

            Dim Codigo As Decimal
            Dim CodigoAlternativo As Decimal

            Dim rowArtAlternativos As CapaDatos.DsArticulos.Articulos_AlternativosRow
            Dim sqlA As String

            Dim LineaNueva As CapaDatos.DsArticulos.Articulos_AlternativosRow
            Dim NumLinea As Decimal
            ' Unlike in the article import, the fifth constructor flag is True here. The same
            ' object serves both the existence tests and the save of the new line.
            Dim c As New ArticuloMantenimiento(False, False, True, False, True, False, False, False, False, False, False)

            ' Filled for each line with the stored rows that match its alternative code.
            Dim dtArtAlternativos As New CapaDatos.DsArticulos.Articulos_AlternativosDataTable

            Dim VectorPoco() As String

            If Rapport Then
                Detalle &= "*CÓDIGOS ALTERNATIVOS*" & Chr(13) + Chr(10)
            End If

            Try

                Texto = CapaUtil.zClsAplicacion.FileSystemVB6.ReadAllTextVB6(NomFichero, 1252)

            Catch ex As Exception

                If Rapport Then
                    Detalle &= String.Format("EL FICHERO DE CÓDIGOS ALTERNATIVOS: {0} ES DEMASIADO GRANDE O ERRÓNEO.", NomFichero) & Chr(13) + Chr(10)
                    My.Computer.FileSystem.WriteAllText(FicheroRapport, Detalle, True)
                End If
                ' A read failure ends the import after writing what the report holds so far.
                Return

            End Try

            ' Columns 22 to 30 take part only in the length check. Lines under 30 characters are
            ' rejected.
            IniCampo(1) = 1 : FinCampo(1) = 8    'Código
            IniCampo(2) = 9 : FinCampo(2) = 21   'Código alternativo
            IniCampo(3) = 22 : FinCampo(3) = 30
            Dim IdCampoMaximo As Integer = 3

            ' The file is split on CR LF only, as in the article import.
            VectorPoco = Split(Texto, Chr(13) & Chr(10))

            For K = 0 To VectorPoco.GetUpperBound(0)

                ' The minimum line length is 30, the end of field 3.
                If VectorPoco(K).Length < FinCampo(IdCampoMaximo) Then
                    If Rapport Then
                        Detalle &= String.Format("EN EL FICHERO DE CÓDIGOS ALTERNATIVOS: LA LÍNEA {0} ES MÁS PEQUEÑA DE LO NECESARIO >>> ", VectorPoco(K)) & Chr(13) + Chr(10)
                    End If
                    Continue For
                End If

                Dim TextoLinea As String = VectorPoco(K).Trim
                If TextoLinea = "" Then Continue For


                For IDLinea = 1 To IdCampoMaximo
                    ValorCampo(IDLinea) = VectorPoco(K).Substring(IniCampo(IDLinea) - 1, FinCampo(IDLinea) - IniCampo(IDLinea) + 1)
                    ' Fields are trimmed here, unlike in the article import, so padding around
                    ' either code is ignored.
                    ValorCampo(IDLinea) = ValorCampo(IDLinea).Trim
                Next IDLinea

                If Not CapaUtil.zRutinas.IsNumericoPuro(ValorCampo(1)) Then
                    If Rapport Then
                        Detalle &= String.Format("EL CÓDIGO {0} NO ES UN NÚMERO ENTERO >>> {1}", ValorCampo(1), TextoLinea) & Chr(13) + Chr(10)
                    End If
                    Continue For
                Else
                    ValorAux = ValorCampo(1)
                    ' Leading zeros are stripped before TryParseRenverel, so 00001234 becomes
                    ' 1234. The report entries then show the stripped value.
                    ValorAux = ValorAux.TrimStart("0"c)
                End If

                If Not CapaUtil.zDecimales.TryParseRenverel(ValorAux, Codigo) Then
                    If Rapport Then
                        Detalle &= String.Format("EL CÓDIGO {0} NO ES VÁLIDO >>> {1}", ValorAux, TextoLinea) & Chr(13) + Chr(10)
                    End If
                    Continue For
                End If


                ' Zero and negative article codes are refused.
                If Codigo <= 0 Then
                    If Rapport Then
                        Detalle &= String.Format("EL CÓDIGO {0} DEBE SER MAYOR QUE CERO >>> {1}", ValorAux, TextoLinea) & Chr(13) + Chr(10)
                    End If
                    Continue For
                End If

                If Not CapaUtil.zRutinas.IsNumericoPuro(ValorCampo(2)) Then
                    If Rapport Then
                        Detalle &= String.Format("EL CÓDIGO ALTERNATIVO {0} NO ES UN NÚMERO ENTERO >>> {1}", ValorCampo(2), TextoLinea) & Chr(13) + Chr(10)
                    End If
                    Continue For
                Else
                    ValorAux = ValorCampo(2)
                    ' The alternative code is stripped of leading zeros in the same way, for
                    ' example 0000000004567 becomes 4567.
                    ValorAux = ValorAux.TrimStart("0"c)
                End If

                If Not CapaUtil.zDecimales.TryParseRenverel(ValorAux, CodigoAlternativo) Then
                    If Rapport Then
                        Detalle &= String.Format("EL CÓDIGO ALTERNATIVO {0} NO ES VÁLIDO >>> {1}", ValorAux, TextoLinea) & Chr(13) + Chr(10)
                    End If
                    Continue For
                End If

                If CodigoAlternativo <= 0 Then
                    If Rapport Then
                        Detalle &= String.Format("EL CÓDIGO ALTERNATIVO {0} DEBE SER MAYOR QUE CERO >>> {1}", ValorAux, TextoLinea) & Chr(13) + Chr(10)
                    End If
                    Continue For
                End If

                ' An article cannot list its own code as an alternative.
                If CodigoAlternativo = Codigo Then
                    If Rapport Then
                        Detalle &= String.Format("EL CÓDIGO ALTERNATIVO {0} NO PUEDE SER IGUAL QUE EL CÓDIGO PRINCIPAL {1} >>> {2}", CodigoAlternativo, Codigo, TextoLinea) & Chr(13) + Chr(10)
                    End If
                    Continue For
                End If

                ' Leer is also the existence test for the alternative code: True means that number
                ' is already a main article code. This call can load a different article into c,
                ' which is why the main article is read again below before any row is added.
                If c.Leer(CodigoAlternativo) Then
                    If Rapport Then
                        Detalle &= String.Format("EL CÓDIGO ALTERNATIVO {0} NO PUEDE EXISTIR COMO CÓDIGO PRINCIPAL {1} >>> {2}", CodigoAlternativo, Codigo, TextoLinea) & Chr(13) + Chr(10)
                    End If
                    Continue For
                End If


                ' Only stored rows with Tipo 2 or 3 block the line, so an alternative stored under
                ' any other Tipo does not. The code only checks whether a matching row exists.
                sqlA = "Codigo_Alternativo='" & CodigoAlternativo & "' AND (Tipo=2 OR Tipo=3)"
                a.Fill(dtArtAlternativos, "*", "Articulos_Alternativos", sqlA, "", False, True, "")

                rowAlter = Nothing
                For Each rowArtAlternativos In dtArtAlternativos.Select
                    rowAlter = rowArtAlternativos
                    Exit For
                Next

                If Not rowAlter Is Nothing Then
                    If Rapport Then
                        Detalle &= String.Format("EL CÓDIGO ALTERNATIVO {0} YA EXISTE COMO CÓDIGO ALTERNATIVO DE VENTA O COMPRA-VENTA EN UN ARTÍCULO >>> {1}", CodigoAlternativo, TextoLinea) & Chr(13) + Chr(10)
                    End If
                    Continue For
                End If


                ' Raised before the main article is read, so it also fires when that article turns
                ' out not to exist.
                RaiseEvent Progress("CREANDO CÓDIGO ALTERNATIVO DEL ARTÍCULO: " & Codigo)


                ' Reloads c with the main article, so the new row is added to its Lin(5) table and
                ' saved together with it.
                If c.Leer(Codigo) Then

                    'Insertamos el Alternativo
                    LineaNueva = c.Lin(5).NewRow
                    LineaNueva.Codigo = Codigo

                    'Establecemos el Número de Línea
                    NumLinea = c.Lineas_MaximoValorEntero(5, "Linea") + 1
                    If NumLinea > 99999 Then
                        If Rapport Then
                            Detalle &= String.Format("NO ES POSIBLE CREAR MÁS LÍNEAS DE CÓDIGOS ALTERNATIVOS, YA QUE SE EXCEDE DEL MÁXIMO DE 99999 >>> {0}", TextoLinea) & Chr(13) + Chr(10)
                        End If
                        Continue For
                    End If

                    LineaNueva.Linea = NumLinea

                    LineaNueva.Codigo_Alternativo = CodigoAlternativo.ToString
                    ' The alternative is stored as text, with supplier 0, one unit and Tipo 3, the
                    ' same Tipo that the duplicate check above looks for.
                    LineaNueva.Codigo_Proveedor = 0
                    LineaNueva.Unidades = 1
                    LineaNueva.Tipo = 3
                    c.Lin(5).Rows.Add(LineaNueva)

                    ' A failed save is reported, and the loop moves on to the next line.
                    If Not c.Grabar(False, True, True, True) Then
                        If Rapport Then
                            Detalle &= String.Format("SE HA PRODUCIDO UN ERROR AL GRABAR LA LÍNEA DE CÓDIGOS ALTERNATIVOS >>> {0}", TextoLinea) & Chr(13) + Chr(10)
                        End If
                        Continue For
                    End If

                Else

                    ' Alternative codes are only attached to articles that already exist.
                    If Rapport Then
                        Detalle &= String.Format("EL ARTÍCULO CON CÓDIGO PRINCIPAL {0} NO EXISTE. IMPOSIBLE CREAR CÓDIGOS ALTERNATIVOS. >>> {1}", Codigo, TextoLinea) & Chr(13) + Chr(10)
                    End If

                End If

            Next K

            ' The report is appended once, after the last line.
            If Rapport Then
                My.Computer.FileSystem.WriteAllText(FicheroRapport, Detalle, True)
            End If

        End If

    End Sub


    ''' <summary>
    ''' Sets one price offer per valid line on an existing article. Field 2 (columns 11 to 18) is
    ''' the article, fields 5 and 6 are the start and end dates as yyyyMMdd, and field 8 (columns 59
    ''' to 66) is the price. The other fields take part only in the length check of at least 66
    ''' characters.
    ''' </summary>
    Public Sub ImportOffers(ByVal pRow As CapaDatos.DsImportaciones.DTGalnetor2Row)
        Dim Detalle As String = ""

        Dim Rapport As Boolean = pRow.Rapport
        Dim FicheroRapport As String = pRow.FicheroRapport
        Dim FicheroOfertas As String = pRow.FicheroOfertas

        ' When the offers file does not exist, the sub ends without any report.
        If My.Computer.FileSystem.FileExists(FicheroOfertas) Then

            Dim a As New CapaUtil.zTableAdapter

            Dim NomFichero As String = FicheroOfertas

            Dim Texto As String
            Dim IDLinea As Integer
            Dim K As Integer
            Dim ValorAux As String

            Dim IniCampo(0 To 8) As Integer
            Dim FinCampo(0 To 8) As Integer
            Dim ValorCampo(0 To 8) As String

            Dim CodigoArticulo As Decimal
            Dim desde As DateTime
            Dim hasta As DateTime
            Dim precio As Decimal

            ' One maintenance object is reused for every line. Each line reloads it with Leer
            ' before setting the offer.
            Dim c As New ArticuloMantenimiento(False, False, True, False, True, False, False, False, False, False, False)

            Dim VectorPoco() As String

            If Rapport Then
                Detalle &= "*OFERTAS*" & Chr(13) + Chr(10)
            End If


            Try

                Texto = CapaUtil.zClsAplicacion.FileSystemVB6.ReadAllTextVB6(NomFichero, 1252)

            Catch ex As Exception

                If Rapport Then
                    Detalle &= String.Format("EL FICHERO DE OFERTAS: {0} ES DEMASIADO GRANDE O ERRÓNEO.", NomFichero) & Chr(13) + Chr(10)
                    My.Computer.FileSystem.WriteAllText(FicheroRapport, Detalle, True)
                End If
                ' A read failure ends the import after writing the report so far.
                Return

            End Try


            ''''''''''''''''''''''''''''''''''
            'PARSING
            ''''''''''''''''''''''''''''''''''
            IniCampo(1) = 1 : FinCampo(1) = 10
            IniCampo(2) = 11 : FinCampo(2) = 18    'CodigoArticulo
            IniCampo(3) = 19 : FinCampo(3) = 26
            IniCampo(4) = 27 : FinCampo(4) = 34
            IniCampo(5) = 35 : FinCampo(5) = 42   'Fecha Inicio
            IniCampo(6) = 43 : FinCampo(6) = 50  'Fecha fin
            IniCampo(7) = 51 : FinCampo(7) = 58
            IniCampo(8) = 59 : FinCampo(8) = 66  'Precio
            ' The end column of field 8, 66, is the minimum line length. Fields 1, 3, 4 and 7 are
            ' cut but never read.
            Dim IdCampoMaximo As Integer = 8

            VectorPoco = Split(Texto, Chr(13) & Chr(10))

            For K = 0 To VectorPoco.GetUpperBound(0)

                ' A too-short line, including a trailing empty one, is reported and skipped.
                If VectorPoco(K).Length < FinCampo(IdCampoMaximo) Then
                    If Rapport Then
                        Detalle &= String.Format("EN EL FICHERO DE OFERTAS: LA LÍNEA {0} ES MÁS PEQUEÑA DE LO NECESARIO >>> ", VectorPoco(K)) & Chr(13) + Chr(10)
                    End If
                    Continue For
                End If

                Dim TextoLinea As String = VectorPoco(K).Trim
                If TextoLinea = "" Then Continue For


                For IDLinea = 1 To IdCampoMaximo
                    ' Values are cut from the untrimmed line and not trimmed, so the date and
                    ' price fields keep their exact width for the checks below.
                    ValorCampo(IDLinea) = VectorPoco(K).Substring(IniCampo(IDLinea) - 1, FinCampo(IDLinea) - IniCampo(IDLinea) + 1)
                Next IDLinea

                If Not CapaUtil.zRutinas.IsNumericoPuro(ValorCampo(2)) Then
                    If Rapport Then
                        Detalle &= String.Format("EL CÓDIGO {0} NO ES UN NÚMERO ENTERO >>> {1}", ValorCampo(2), TextoLinea) & Chr(13) + Chr(10)
                    End If
                    Continue For
                Else
                    ValorAux = ValorCampo(2)
                    ' Leading zeros are stripped before parsing, so 00004321 gives 4321.
                    ValorAux = ValorAux.TrimStart("0"c)
                End If

                If Not CapaUtil.zDecimales.TryParseRenverel(ValorAux, CodigoArticulo) Then
                    If Rapport Then
                        Detalle &= String.Format("EL CÓDIGO {0} NO ES VÁLIDO >>> {1}", ValorAux, TextoLinea) & Chr(13) + Chr(10)
                    End If
                    Continue For
                End If


                If CodigoArticulo <= 0 Then
                    If Rapport Then
                        Detalle &= String.Format("EL CÓDIGO {0} DEBE SER MAYOR QUE CERO >>> {1}", ValorAux, TextoLinea) & Chr(13) + Chr(10)
                    End If
                    Continue For
                End If


                ' Each date must pass ArticleImporter2.EsFechaValida before it is compared or
                ' rearranged.
                If Not ArticleImporter2.EsFechaValida(ValorCampo(5)) Then
                    If Rapport Then
                        Detalle &= String.Format("LA FECHA INICIAL {0} NO ES VÁLIDA >>> {1}", ValorCampo(5), TextoLinea) & Chr(13) + Chr(10)
                    End If
                    Continue For
                End If

                If Not ArticleImporter2.EsFechaValida(ValorCampo(6)) Then
                    If Rapport Then
                        Detalle &= String.Format("LA FECHA FINAL {0} NO ES VÁLIDA >>> {1}", ValorCampo(6), TextoLinea) & Chr(13) + Chr(10)
                    End If
                    Continue For
                End If

                ' Both dates are eight-digit yyyyMMdd text at this point, so comparing them as
                ' strings orders them as dates. Equal start and end dates are allowed.
                If ValorCampo(5) > ValorCampo(6) Then
                    If Rapport Then
                        Detalle &= String.Format("LA FECHA INICIAL {0} NO PUEDE SER MAYOR QUE LA FECHA FINAL {1} >>> {2}", ValorCampo(5), ValorCampo(6), TextoLinea) & Chr(13) + Chr(10)
                    End If
                    Continue For
                End If

                ' Rearranges yyyyMMdd into dd/MM/yyyy text, which Visual Basic converts to
                ' DateTime implicitly using the current culture.
                desde = ValorCampo(5).Substring(6, 2) & "/" & ValorCampo(5).Substring(4, 2) & "/" & ValorCampo(5).Substring(0, 4)
                hasta = ValorCampo(6).Substring(6, 2) & "/" & ValorCampo(6).Substring(4, 2) & "/" & ValorCampo(6).Substring(0, 4)

                If Not CapaUtil.zRutinas.IsNumericoPuro(ValorCampo(8)) Then
                    If Rapport Then
                        Detalle &= String.Format("EL CAMPO DE PRECIO DE VENTA ({0}) NO TIENE UN FORMATO VÁLIDO >>> {1}", ValorCampo(8), TextoLinea) & Chr(13) + Chr(10)
                    End If
                    Continue For
                Else
                    ' Eight digits with two implied decimals, so 00001250 gives 12.50.
                    precio = PrecioDesdeDigitos(ValorCampo(8))
                End If

                '''''''''''''''''''''''''''''''''''''''''''''''''
                'CREAMOS LA OFERTA
                '''''''''''''''''''''''''''''''''''''''''''''''''
                RaiseEvent Progress("CREANDO OFERTA PARA EL ARTÍCULO: " & CodigoArticulo)

                ' Only an existing article gets an offer. The Oferta1 fields are overwritten on
                ' every line, so a later line for the same article replaces the earlier offer, and
                ' the discount is set to 0 so that only the price applies.
                If c.Leer(CodigoArticulo) Then

                    'Si el artículo existe actualizamos la oferta
                    c.Article.Fecha_Inicial_Oferta = desde
                    c.Article.Fecha_Final_Oferta = hasta
                    c.Article.Tipo_Oferta_Activa = 1
                    c.Article.Oferta1_Precio = precio
                    c.Article.Oferta1_Dto = 0

                    ' A failed save is reported and the loop continues.
                    If c.Grabar(False, True, True, True) = False Then
                        If Rapport Then
                            Detalle &= String.Format("SE HA PRODUCIDO UN ERROR AL GRABAR LA OFERTA DEL ARTÍCULO {0} >>> {1}", CodigoArticulo, TextoLinea) & Chr(13) + Chr(10)
                        End If
                    End If

                Else

                    If Rapport Then
                        Detalle &= String.Format("EL CÓDIGO DE ARTÍCULO({0}) NO EXISTE: IMPOSIBLE CREAR OFERTA >>> {1}", CodigoArticulo, TextoLinea) & Chr(13) + Chr(10)
                    End If
                    Continue For

                End If

            Next K

            ' The report is appended once, after the last line.
            If Rapport Then
                My.Computer.FileSystem.WriteAllText(FicheroRapport, Detalle, True)
            End If


        End If

    End Sub


#End Region

#Region "Albaranes de Compra"
    ''' <summary>
    ''' Creates one purchase delivery note under Serie for each .fac file found directly in the
    ''' folder FicheroAlbaC, using the default supplier and warehouse. The first line of a file
    ''' builds the header and is also parsed as a detail line. A whole file is skipped when it
    ''' cannot be read, when its supplier note code and date are already on file, when no number is
    ''' available, or when validation fails; a bad detail line is skipped on its own.
    ''' </summary>
    Public Sub ImportDeliveryNotes(ByVal pRow As CapaDatos.DsImportaciones.DTGalnetor2Row, ByVal Serie As String)

        Dim Detalle As String = ""

        Dim Rapport As Boolean = pRow.Rapport
        Dim FicheroRapport As String = pRow.FicheroRapport
        Dim FicheroAlbaC As String = pRow.FicheroAlbaC

        Dim AlbaCProveedor As Decimal = pRow.AlbaCProveedor
        Dim AlbaCAlmacen As Decimal = pRow.AlbaCAlmacen


        ' FicheroAlbaC names a folder, not a file. When the folder does not exist, nothing is done
        ' or reported.
        If My.Computer.FileSystem.DirectoryExists(FicheroAlbaC) Then

            Dim a As New CapaUtil.zTableAdapter
            Dim IniCampo(0 To 13) As Integer
            Dim FinCampo(0 To 13) As Integer
            Dim ValorCampo(0 To 13) As String
            Dim ta As New CapaUtil.zTableAdapter
            Dim tp As New CapaUtil.zTableAdapter
            Dim tiva As New CapaUtil.zTableAdapter
            Dim dtiva As CapaDatos.DsIva.IvaDataTable = New CapaDatos.DsIva.IvaDataTable
            Dim Rowiva As CapaDatos.DsIva.IvaRow

            Dim Articulo As String
            Dim CodigoArticulo As Decimal

            Dim CodAlbaranProveedor As String = ""
            Dim dtAlbaranesC As New CapaDatos_Stocks.DsAlbaranesC.AlbaranesC_CabeceraDataTable
            ' oAlbAdd builds and saves each new note, while oAlbAdeEdit is used only to ask
            ' SiguienteNumero for the next number in Serie. The two constructor calls differ only
            ' in their first argument.
            Dim oAlbAdd As New PriceUpdater2(True, False)
            Dim oAlbAdeEdit As New PriceUpdater2(False, False)

            ' Used only to look up each line's article, its description and its Es_Inventariable
            ' flag.
            Dim oArticulos As New ArticuloMantenimiento(False, False, False, False, False, False, False, False, False, False, False)
            Dim NomArticulo As String

            Dim Validacion As String
            Dim NumAlbaran As Decimal

            Dim Cajas As Decimal
            Dim Uds_Caja As Decimal
            Dim Unidades As Decimal
            Dim PorIva As Decimal
            Dim Precio As Decimal
            Dim signo As Decimal

            Dim Cod_IVA As Decimal
            Dim LineaTáctil_Grabar As Decimal

            Dim NomFichero As String

            Dim Texto As String
            Dim IDLinea As Integer
            Dim K As Integer
            Dim ValorAux As String
            Dim ErrorCarga As Boolean


            Dim VectorPoco() As String

            ' Field 2 is the supplier note code and field 3 the date; both are read from the first
            ' line only. Field 4 is the article, 5 the boxes, 6 the units per box, 9 the unit
            ' price, 11 the IVA percentage and 12 the sign. The end column of field 13, 80, is the
            ' minimum line length.
            IniCampo(1) = 1 : FinCampo(1) = 6
            IniCampo(2) = 7 : FinCampo(2) = 16
            IniCampo(3) = 17 : FinCampo(3) = 22
            IniCampo(4) = 23 : FinCampo(4) = 30
            IniCampo(5) = 31 : FinCampo(5) = 34
            IniCampo(6) = 35 : FinCampo(6) = 38
            IniCampo(7) = 39 : FinCampo(7) = 45
            IniCampo(8) = 46 : FinCampo(8) = 53
            IniCampo(9) = 54 : FinCampo(9) = 61
            IniCampo(10) = 62 : FinCampo(10) = 69
            IniCampo(11) = 70 : FinCampo(11) = 73 'IVA
            IniCampo(12) = 74 : FinCampo(12) = 74 'Signo
            IniCampo(13) = 75 : FinCampo(13) = 80
            Dim IdCampoMaximo As Integer = 13


            If Rapport Then
                Detalle &= "*ALBARANES DE COMPRA*" & Chr(13) + Chr(10)
            End If


            ' The default supplier and warehouse go into every header, so a missing one stops the
            ' import before any file is read.
            If Not (New SupplierReader).Leer(AlbaCProveedor) Then
                If Rapport Then
                    Detalle &= String.Format("EL PROVEEDOR ESPECIFICADO POR DEFECTO: {0} NO EXISTE.", AlbaCProveedor) & Chr(13) + Chr(10)
                    My.Computer.FileSystem.WriteAllText(FicheroRapport, Detalle, True)
                End If
                Exit Sub
            End If

            If Not (New WarehouseLookup).Leer(AlbaCAlmacen) Then
                If Rapport Then
                    Detalle &= String.Format("EL ALMACÉN ESPECIFICADO POR DEFECTO: {0} NO EXISTE.", AlbaCAlmacen) & Chr(13) + Chr(10)
                    My.Computer.FileSystem.WriteAllText(FicheroRapport, Detalle, True)
                End If
                Exit Sub
            End If

            'IVA
            ta.Fill(dtiva, "*", "Iva", "", "Codigo", False, True, "")

            'Selección de todos los ficheros
            Dim Ficheros As System.Collections.ObjectModel.ReadOnlyCollection(Of String) = My.Computer.FileSystem.GetFiles(FicheroAlbaC, FileIO.SearchOption.SearchTopLevelOnly, {"*.fac"})

            '----------------------------
            'CARGAR UN FICHERO POR ALBARÁN
            '----------------------------
            For Each NomFichero In Ficheros

                'Saltar la carga del Fichero por Error
                ErrorCarga = False

                'CARGA DEL FICHERO DE ALBARANES

                Try

                    ' Each file is read separately. A failure is written to the report at once,
                    ' and only this file is skipped.
                    Texto = CapaUtil.zClsAplicacion.FileSystemVB6.ReadAllTextVB6(NomFichero, 1252)

                Catch ex As Exception

                    If Rapport Then
                        Detalle &= String.Format("EL FICHERO DE ALBARANES DE COMPRA: {0} ES DEMASIADO GRANDE O ERRÓNEO Y NO SERÁ PROCESADO.", NomFichero) & Chr(13) + Chr(10)
                        My.Computer.FileSystem.WriteAllText(FicheroRapport, Detalle, True)
                        ' Clearing Detalle after the append keeps the final WriteAllText from
                        ' writing the same text a second time.
                        Detalle = ""
                    End If

                    ErrorCarga = True

                    Continue For

                End Try


                ' Each file's text is split on CR LF, and its lines are processed in order.
                VectorPoco = Split(Texto, Chr(13) & Chr(10))

                '----------------------------
                ' LECTURA DE LÍNEAS DE DETALLE
                '----------------------------
                For K = 0 To VectorPoco.GetUpperBound(0)

                    ' A line shorter than 80 characters is skipped with no report entry.
                    ' Any other non-blank line is cut into fields.
                    If VectorPoco(K).Length >= FinCampo(IdCampoMaximo) Then

                        'LÍNEA DE DETALLE DE ARTÍCULO
                        Dim TextoLinea As String = VectorPoco(K).Trim
                        If TextoLinea = "" Then Continue For

                        For IDLinea = 1 To IdCampoMaximo
                            ValorCampo(IDLinea) = VectorPoco(K).Substring(IniCampo(IDLinea) - 1, FinCampo(IDLinea) - IniCampo(IDLinea) + 1)
                        Next IDLinea

                        ' Only the first line of the file (K = 0) creates the header. After that,
                        ' the same line continues below as an ordinary detail line.
                        If K = 0 Then
                            'PRIMERA LÍNEA DEL FICHERO
                            '-------------------------
                            'SE CREAN LA CABECERA DE ALBARÁN, PEUDE QUE YA EXISTA
                            '----------------------------
                            CodAlbaranProveedor = ValorCampo(2)
                            ' The file holds a six-digit yyMMdd date. Prefixing 20 gives yyyyMMdd,
                            ' which is then rearranged to dd/MM/yyyy and converted implicitly to
                            ' Date under the current culture.
                            ValorCampo(3) = "20" + ValorCampo(3)
                            Dim Fecha As Date = ValorCampo(3).Substring(6, 2) & "/" & ValorCampo(3).Substring(4, 2) & "/" & ValorCampo(3).Substring(0, 4)

                            ' Looks for an existing note with the same supplier note code on the
                            ' same date, using FechaIgual. Single quotes in the code are doubled
                            ' for the filter, and any match marks the file as already imported.
                            tp.Fill(dtAlbaranesC, "*", "AlbaranesC_Cabecera", "Cod_Alba_Proveedor='" & CodAlbaranProveedor.Replace("'", "''") & "' AND " & CapaUtil.zSQL.FechaIgual("Fecha_Albaran", Fecha), "", False, True, "")

                            Dim drAlbC As CapaDatos_Stocks.DsAlbaranesC.AlbaranesC_CabeceraRow = Nothing
                            For Each dr1 As CapaDatos_Stocks.DsAlbaranesC.AlbaranesC_CabeceraRow In dtAlbaranesC.Select
                                drAlbC = dr1
                                Exit For
                            Next

                            If Not drAlbC Is Nothing Then
                                If Rapport Then
                                    Detalle &= String.Format("EL FICHERO DE ALBARANES DE COMPRA: {0} CON FECHA {1} Y CÓDIGO DE ALBARÁN DE PROVEEDOR {2} YA EXISTE. NO SERÁ PROVESADO.", NomFichero, Fecha, CodAlbaranProveedor) & Chr(13) + Chr(10)
                                End If
                                ErrorCarga = True
                                ' Exit For leaves the line loop with ErrorCarga set, so the file
                                ' is skipped without saving anything.
                                Exit For
                            End If


                            ' A result of 0 means no number can be given, and the whole file is
                            ' then skipped.
                            NumAlbaran = oAlbAdeEdit.SiguienteNumero(Serie, "")

                            'IMPOSIBLE CREAR EL ALBARÁN
                            If NumAlbaran = 0 Then
                                If Rapport Then
                                    Detalle &= String.Format("IMPOSIBLE CREAR EL ALBARÁN DE COMPRA {0}: NO ES POSIBLE PUES O SE HA LLEGADO AL LÍMITE O SE SOBREESCRIBIRÍAN ALBARANES >>> {1}", CodAlbaranProveedor, TextoLinea) & Chr(13) + Chr(10)
                                End If
                                ErrorCarga = True
                                Exit For
                            End If


                            'Si el albarán no existe, lo creamos.
                            '--------------------------------------
                            'Para ello, en primer lugar, hemos de obtener el número:
                            RaiseEvent Progress("CREANDO ALBARÁN DE COMPRA: " & Serie & "-" & NumAlbaran)

                            ' Nuevo starts the note under Serie and the new number. The file date
                            ' serves as both the note date and the delivery date.
                            oAlbAdd.Nuevo(Serie, NumAlbaran)
                            oAlbAdd.Cabecera.Cod_Proveedor = AlbaCProveedor
                            oAlbAdd.Cabecera.Fecha_Albaran = Fecha
                            oAlbAdd.Cabecera.Fecha_Entrega = Fecha
                            oAlbAdd.Cabecera.Cod_Alba_Proveedor = CodAlbaranProveedor
                            oAlbAdd.Cabecera.Cod_Almacen = AlbaCAlmacen
                            oAlbAdd.Cabecera.Tipo_Albaran = 1
                            oAlbAdd.Cabecera.IVA_Exento = False


                            oAlbAdd.RellenaNulosCabecera()

                            ' The header is validated before any line is added, and any errors
                            ' skip the whole file.
                            Validacion = oAlbAdd.ListaErroresValidacion

                            If Validacion <> "" Then
                                If Rapport Then
                                    Detalle &= String.Format("EL ALBARÁN DE COMPRA {0} TIENE LOS SIGUIENTES ERRORES DE VALIDACIÓN: {1} >>> {2}", CodAlbaranProveedor, Validacion, TextoLinea) & Chr(13) + Chr(10)
                                End If
                                ErrorCarga = True
                                Exit For
                            End If

                            ' Line numbering restarts for each note. Each accepted detail line
                            ' increments the counter before using it, so the first line is
                            ' numbered 1.
                            LineaTáctil_Grabar = 0

                        End If

                        '----------------------------
                        'ARTÍCULO DEL ALBARÁN
                        '----------------------------
                        If Not CapaUtil.zRutinas.IsNumericoPuro(ValorCampo(4)) Then
                            If Rapport Then
                                Detalle &= String.Format("EL CÓDIGO DEL ARTÍCULO {0} NO ES UN NÚMERO ENTERO >>> {1}", ValorCampo(4), TextoLinea) & Chr(13) + Chr(10)
                            End If
                            Continue For
                        Else
                            Articulo = ValorCampo(4)
                        End If

                        ' Leading zeros are removed before parsing, so 00004321 gives 4321.
                        Articulo = Articulo.TrimStart("0"c)
                        If Not CapaUtil.zDecimales.TryParseRenverel(Articulo, CodigoArticulo) Then
                            If Rapport Then
                                Detalle &= String.Format("EL CÓDIGO DEL ARTÍCULO {0} NO ES VÁLIDO >>> {1}", Articulo, TextoLinea) & Chr(13) + Chr(10)
                            End If
                            Continue For
                        End If


                        If CodigoArticulo <= 0 Then
                            If Rapport Then
                                Detalle &= String.Format("EL CÓDIGO DEL ARTÍCULO {0} DEBE SER MAYOR QUE CERO >>> {1}", Articulo, TextoLinea) & Chr(13) + Chr(10)
                            End If
                            Continue For
                        End If

                        'EXISTE EL ARTÍCULO
                        If Not oArticulos.Leer(CodigoArticulo) Then
                            If Rapport Then
                                Detalle &= String.Format("EL ARTÍCULO {0} NO EXISTE >>> {1}", Articulo, TextoLinea) & Chr(13) + Chr(10)
                            End If
                            Continue For
                        End If

                        'EL ARTÍCULO ES INVENTARIABLE
                        If Not oArticulos.Article.Es_Inventariable Then
                            If Rapport Then
                                Detalle &= String.Format("EL ARTÍCULO ESPECIFICADO: {0} NO ES INVENTARIABLE.", CodigoArticulo) & Chr(13) + Chr(10)
                            End If
                            Continue For
                        End If

                        NomArticulo = oArticulos.Article.Descripcion

                        'CANTIDAD CAJAS
                        If Not CapaUtil.zRutinas.IsNumericoPuro(ValorCampo(5)) Then
                            If Rapport Then
                                Detalle &= String.Format("EL CAMPO 'CAJAS' {0} NO ES UN NÚMERO ENTERO >>> {1}", ValorCampo(5), TextoLinea) & Chr(13) + Chr(10)
                            End If
                            Continue For
                        Else
                            ValorAux = ValorCampo(5)
                            ValorAux = ValorAux.TrimStart("0"c)
                            ' Leading zeros are trimmed and a 0 is put back in front, so 0012
                            ' gives 12 and 0000 gives 0 instead of an empty string reaching CInt.
                            Cajas = CInt("0" & ValorAux)
                        End If


                        'UDS/CAJA
                        If Not CapaUtil.zRutinas.IsNumericoPuro(ValorCampo(6)) Then
                            If Rapport Then
                                Detalle &= String.Format("EL CAMPO 'UDS/CAJA' {0} NO ES UN NÚMERO ENTERO >>> {1}", ValorCampo(6), TextoLinea) & Chr(13) + Chr(10)
                            End If
                            Continue For
                        Else
                            ValorAux = ValorCampo(6)
                            ValorAux = ValorAux.TrimStart("0"c)
                            ' Units per box are parsed in the same way as the box count.
                            Uds_Caja = CInt("0" & ValorAux)
                        End If


                        'SIGNO
                        If ValorCampo(12) <> " " AndAlso ValorCampo(12) <> "-" Then
                            If Rapport Then
                                Detalle &= String.Format("EL CAMPO DE SIGNO {0} ES INCORRECTO >>> {1}", ValorCampo(12), TextoLinea) & Chr(13) + Chr(10)
                            End If
                            Continue For
                        Else
                            If ValorCampo(12) = "-" Then
                                signo = -1
                            Else
                                signo = 1
                            End If
                        End If

                        ' The quantity is boxes times units per box, with the sign applied: 3
                        ' boxes of 12 with "-" give -36.
                        Unidades = signo * Cajas * Uds_Caja


                        'PRECIO UNITARIO
                        If Not CapaUtil.zRutinas.IsNumericoPuro(ValorCampo(9)) Then
                            If Rapport Then
                                Detalle &= String.Format("EL CAMPO 'PRECIO UNITARIO' {0} NO ES UN NÚMERO ENTERO >>> {1}", ValorCampo(9), TextoLinea) & Chr(13) + Chr(10)
                            End If
                            Continue For
                        Else
                            ValorAux = ValorCampo(9)
                            ' The 8-digit price has two implied decimals. The point is inserted,
                            ' leading zeros are trimmed, a "0" is put back when only the decimals
                            ' remain, and the point is removed again, so PrecioDesdeDigitos always
                            ' receives digits only. Examples: "00012345" becomes "12345"; "00000050"
                            ' becomes "050".
                            ValorAux = ValorAux.Substring(0, 6) & "." & ValorAux.Substring(6, 2)
                            ValorAux = ValorAux.TrimStart("0"c)
                            If ValorAux.Substring(0, 1) = "." Then ValorAux = "0" & ValorAux
                            ValorAux = ValorAux.Replace(".", "")
                            Precio = PrecioDesdeDigitos(ValorAux)
                        End If

                        'IVA
                        If Not CapaUtil.zRutinas.IsNumericoPuro(ValorCampo(11)) Then
                            If Rapport Then
                                Detalle &= String.Format("EL CAMPO 'IVA' {0} NO ES UN NÚMERO ENTERO >>> {1}", ValorCampo(11), TextoLinea) & Chr(13) + Chr(10)
                            End If
                            Continue For
                        Else
                            ValorAux = ValorCampo(11)
                            ' The four-digit IVA field has two implied decimals and goes through
                            ' the same point-insertion steps as the price: 2100 stays 2100 and
                            ' gives 21.00, 0400 becomes "400" and gives 4.00, and 0000 becomes
                            ' "000" and gives 0.
                            ValorAux = ValorAux.Substring(0, 2) & "." & ValorAux.Substring(2, 2)
                            ValorAux = ValorAux.TrimStart("0"c)
                            If ValorAux.Substring(0, 1) = "." Then ValorAux = "0" & ValorAux
                            ValorAux = ValorAux.Replace(".", "")
                            PorIva = PrecioDesdeDigitos(ValorAux)

                            ' Looks the percentage up in the Iva table with a numeric filter built
                            ' by zSQL.Numero. The first row of dtiva supplies Cod_IVA, and when
                            ' there is no row the line is skipped with a report entry.
                            tiva.Fill(dtiva, "*", "Iva", "Iva=" & CapaUtil.zSQL.Numero(PorIva), "", False, True, "")

                            Rowiva = Nothing
                            For Each Dr1 As CapaDatos.DsIva.IvaRow In dtiva.Select
                                Rowiva = Dr1
                                Exit For
                            Next

                            If Not Rowiva Is Nothing Then
                                Cod_IVA = Rowiva.Codigo
                            Else
                                If Rapport Then
                                    Detalle &= String.Format("EL 'IVA' INDICADO EN LA LÍNEA: {0}%, NO EXISTE >>> {1}", ValorCampo(11), TextoLinea) & Chr(13) + Chr(10)
                                End If

                                Continue For

                            End If

                        End If

                        'PRODUCTO EXTRAIDO
                        'CARGAMOS LA LINEA
                        Dim NewRow As CapaDatos_Stocks.DsAlbaranesC.AlbaranesC_LineasRow
                        ' Lines are only added to oAlbAdd's in-memory table here. Nothing reaches
                        ' the database until Grabar runs after the last line of the file.
                        NewRow = oAlbAdd.Lin(1).NewRow
                        NewRow.Serie_Albaran = Serie
                        NewRow.Codigo = oAlbAdd.Cabecera.Codigo
                        ' Incremented only for lines that passed every check, so the line numbers
                        ' have no gaps.
                        LineaTáctil_Grabar += 1
                        NewRow.Linea = CInt(LineaTáctil_Grabar)
                        NewRow.Cod_Articulo = CodigoArticulo
                        NewRow.Descripcion_Articulo = NomArticulo
                        Dim uds As Decimal = CapaUtil.zDecimales.FUdsAlmacen(Unidades)
                        NewRow.Uds = uds
                        NewRow.Precio = Precio
                        NewRow.Dto = 0
                        NewRow.Cod_IVA = Cod_IVA
                        NewRow.Por_IVA = PorIva
                        NewRow.Uds_Regaladas = 0
                        NewRow.Coeficiente = 1
                        NewRow.Indice_Coeficiente = 1
                        NewRow.Cod_Almacen = AlbaCAlmacen
                        oAlbAdd.Lin(1).Rows.Add(NewRow)


                    Else
                        Continue For
                    End If

                Next K

                ' A header-level failure skips validation and saving for this file. The next file
                ' starts again with ErrorCarga set to False.
                If ErrorCarga Then
                    Continue For
                End If

                ' The note is validated a second time, now that it holds its lines.
                Validacion = oAlbAdd.ListaErroresValidacion

                If Validacion <> "" Then
                    If Rapport Then
                        Detalle &= String.Format("INTENTANDO CREAR EL ALBARÁN {0} SE HAN PRODUCIDO LOS SIGUIENTES ERRORES DE VALIDACIÓN: {1}", CodAlbaranProveedor, Validacion) & Chr(13) + Chr(10)
                    End If
                    Continue For
                End If

                ' A failed save is reported, and processing moves on to the next file.
                If Not oAlbAdd.Grabar(False, True, True, True) Then
                    If Rapport Then
                        Detalle &= String.Format("INTENTANDO GRABAR EL ALBARÁN {0} SE HAN PRODUCIDO LOS SIGUIENTES ERRORES DE VALIDACIÓN: {1}", CodAlbaranProveedor, Validacion) & Chr(13) + Chr(10)
                    End If
                    ErrorCarga = True
                    Continue For
                End If

            Next NomFichero
            ' Everything noted since the last clearing is appended once, after the last file.
            If Rapport Then
                My.Computer.FileSystem.WriteAllText(FicheroRapport, Detalle, True)
            End If

        End If

    End Sub
#End Region

End Class
