' Imports a supplier's pipe-delimited text files from configured directories into the article
' master and into purchase delivery notes, with every setting read from one settings row.
' ImportArticles makes three passes over its directory in a fixed order. First it loads prices
' into a dictionary, then it creates or updates articles from product files using those prices,
' then it attaches alternative codes to articles that already exist. That order matters: product
' records need the prices, and alternative codes need the articles. ImportPurchaseNotes turns each
' delivery-note file into one note with its lines. Both methods first check their default records
' and VAT rates and stop at the first failure, rename each processed file with a leading "z" so
' the file masks no longer match it, and, when reporting is on, rewrite the whole report file with
' the text gathered so far.
#If Not ATTO Then
#If Not SQLSERVER_ISAM Then
Imports System.Data.SqlClient
#End If
Imports System.Text
Imports CapaDatos
Imports System.IO
Imports CapaDatos_Stocks
Imports CapaUtil

Partial Public Class ImportRunner

#Region "Importador de Artículos desde Zensalix Alimentación"


    ''' <summary>
    ''' PROCEDIMIENTO DE IMPORTACIÓN DE ARTÍCULOS DESDE ZENSALIX ALIMENTACIÓN.
    ''' </summary>
    Public Shared Sub ImportArticles(ByVal pQR2 As DsImportaciones.DTZensalix2Row, ByVal pCodigoIVASuperReducido As Decimal, ByVal pCodigoIVAReducido As Decimal, ByVal pCodigoIVAGeneral As Decimal)
        ' The report is gathered in this builder, and every write passes append False, so each
        ' write replaces the report file with all messages gathered up to that point. Messages
        ' that are only appended, such as save failures, reach the file at the next write.
        Dim vReport As New StringBuilder
        ' Every report message is guarded by this flag, so with it False all problems pass
        ' silently and the report file is never touched.
        Dim vRapport = pQR2.Rapport
        Dim vRapportPath = pQR2.FicheroRapport

        ' One directory holds the price, product and alternative-code files; each pass picks its
        ' own files from it by name prefix.
        Dim vDirectory = pQR2.RutaArticulos
        Dim vFamilia = pQR2.FamArticulos
        Dim vSubFamilia = pQR2.SubfamArticulos
        Dim vDepartamento = pQR2.DeptoArticulos
        Dim vPreuAmbIVA = pQR2.PrecioConIVA
        ' Only the second pass reads this flag: it decides whether an article that already exists
        ' is rewritten or only reported. New articles are created whatever its value.
        Dim vSobreescriu = pQR2.SobreArticulos

        ' A missing directory ends the import before anything is logged, so nothing in the report
        ' shows that the path was wrong.
        If My.Computer.FileSystem.DirectoryExists(vDirectory) = False Then Exit Sub

        ' vTaula loads the IVA table once; vTaulaArticulos is reused in the third pass to query
        ' existing alternative codes for each candidate code.
        Dim vTaula As New zTableAdapter
        Dim vTaulaArticulos As New zTableAdapter

        ' The codes are resolved once from the IVA table and then given to each product according
        ' to the letter in its record. The matching percentages are stored alongside them.
        Dim vCodigoIvaSuperReducido As Decimal
        Dim vPorIvaSuperReducido As Decimal
        Dim vCodigoIvaReducido As Decimal
        Dim vPorIvaReducido As Decimal
        Dim vCodigoIvaGeneral As Decimal
        Dim vPorIvaGeneral As Decimal
        Dim vCodigoIvaArticulo As Decimal

        ''////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
        ''////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
        '' INICIALLIZEM ELS CODIS DE IVA
        ''////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
        ''////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
        Dim vDsIvas As New DsIva.IvaDataTable
        ' A single maintenance object serves every product record in the second pass. For each
        ' record, either Leer loads the existing article into it or Nuevo starts a new one, so its
        ' content is replaced record by record.
        Dim vArticle As New ArticuloMantenimiento(False, False, True, False, False, False, False, False, False, False, False)
        ' A second maintenance object, built with different flags, serves the third pass. It first
        ' tests whether an alternative code is already a main article code, then loads the main
        ' article so that a new alternative line can be appended and saved.
        Dim objImpCodAlternativo As New ArticuloMantenimiento(False, False, True, False, True, False, False, False, False, False, False)
        ' Refilled for each candidate alternative code in the third pass, then scanned for any
        ' matching row.
        Dim vDsAlAl As New DsArticulos.Articulos_AlternativosDataTable
        If vRapport Then
            vReport.AppendLine("*ARTÍCULOS Y CÓDIGOS ALTERNATIVOS*")
        End If
        ' Loads every IVA row ordered by Codigo. The three lookups below filter this table in
        ' memory instead of querying once per rate.
        vTaula.Fill(vDsIvas, "*", "Iva", "", "Codigo", False, True, "")
        Dim vRowIva As DsIva.IvaRow
        ' The parameter is compared with the Iva column, which holds the rate, and the matching
        ' row's Codigo is what articles receive. For example, a value of 4 builds the filter
        ' Iva='4', and the first row with that rate, in Codigo order, supplies the code.
        Dim vFiltre = "Iva='" & pCodigoIVASuperReducido & "'"
        vRowIva = Nothing
        ' A For Each that exits at once takes the first matching row. With no match the body never
        ' runs and vRowIva stays Nothing, which the test below relies on.
        For Each vRowIva In vDsIvas.Select(vFiltre)
            Exit For
        Next
        ' If any of the three rates is missing, the whole import stops before any file is read.
        ' The message does not say which rate was missing.
        If vRowIva IsNot Nothing Then
            vCodigoIvaSuperReducido = vRowIva.Codigo
            vPorIvaSuperReducido = vRowIva.Iva
        Else
            If vRapport Then
                vReport.AppendLine("ALGUNO DE LOS IVA'S NECESARIOS NO EXISTE EN LA TABLA DE IVA.")
                Call My.Computer.FileSystem.WriteAllText(vRapportPath, vReport.ToString, False)
            End If
            Exit Sub
        End If

        ' Same lookup for the reduced rate, which the second pass gives to product records marked
        ' M.
        vFiltre = "Iva='" & pCodigoIVAReducido & "'"
        vRowIva = Nothing
        For Each vRowIva In vDsIvas.Select(vFiltre)
            Exit For
        Next
        If vRowIva IsNot Nothing Then
            vCodigoIvaReducido = vRowIva.Codigo
            vPorIvaReducido = vRowIva.Iva
        Else
            If vRapport Then
                vReport.AppendLine("ALGUNO DE LOS IVA'S NECESARIOS NO EXISTE EN LA TABLA DE IVA.")
                Call My.Computer.FileSystem.WriteAllText(vRapportPath, vReport.ToString, False)
            End If
            Exit Sub
        End If

        ' Same lookup for the general rate, which is the code given to records marked B.
        vFiltre = "Iva='" & pCodigoIVAGeneral & "'"
        vRowIva = Nothing
        For Each vRowIva In vDsIvas.Select(vFiltre)
            Exit For
        Next
        If vRowIva IsNot Nothing Then
            vCodigoIvaGeneral = vRowIva.Codigo
            vPorIvaGeneral = vRowIva.Iva
        Else
            If vRapport Then
                vReport.AppendLine("ALGUNO DE LOS IVA'S NECESARIOS NO EXISTE EN LA TABLA DE IVA.")
                Call My.Computer.FileSystem.WriteAllText(vRapportPath, vReport.ToString, False)
            End If
            Exit Sub
        End If
        ''////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
        ''////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
        '' FI CODIS IVA
        ''////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
        ''////////////////////////////////////////////////////////////////////////////////////////////////////////////////////

        ''////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
        ''////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
        '' COMPROVEM FAMILIA PER DEFECTE, SUBFAMILIA PER DEFECTE, DEPARTAMENT PER DEFECTE
        ''////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
        ''////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
        If vFamilia <= 0 Then
            ' A default family of zero or less stops the import. Any product whose supplier family
            ' has no mapping gets this family, so it must be a real, positive code.
            If vRapport Then
                vReport.AppendLine("LA FAMILIA POR DEFECTO ES 0. IMPOSIBLE REALIZAR LA IMPORTACIÓN.")
                Call My.Computer.FileSystem.WriteAllText(vRapportPath, vReport.ToString, False)
            End If
            Exit Sub
        End If

        ' Beyond being positive, the default family must exist; Leer returning False ends the
        ' import with the code named in the report.
        If (New FamilyLookup).Leer(vFamilia) = False Then
            If vRapport Then
                vReport.AppendFormat("LA FAMILIA ESPECIFICADA: {0} NO EXISTE. IMPOSIBLE REALIZAR LA IMPORTACIÓN." & vbCrLf, vFamilia)
                Call My.Computer.FileSystem.WriteAllText(vRapportPath, vReport.ToString, False)
            End If
            Exit Sub
        End If

        ' Subfamily and department are never mapped from the file: each imported article gets
        ' these defaults, so both must be positive and exist before any file is processed.
        If vSubFamilia <= 0 Then
            If vRapport Then
                vReport.AppendLine("LA SUBFAMILIA POR DEFECTO ES 0. IMPOSIBLE REALIZAR LA IMPORTACIÓN.")
                Call My.Computer.FileSystem.WriteAllText(vRapportPath, vReport.ToString, False)
            End If
            Exit Sub
        End If

        If (New SubfamilyLookup).Leer(vSubFamilia) = False Then
            If vRapport Then
                vReport.AppendFormat("LA SUBFAMILIA ESPECIFICADA: {0} NO EXISTE. IMPOSIBLE REALIZAR LA IMPORTACIÓN." & vbCrLf, vSubFamilia)
                Call My.Computer.FileSystem.WriteAllText(vRapportPath, vReport.ToString, False)
            End If
            Exit Sub
        End If

        If vDepartamento <= 0 Then
            If vRapport Then
                vReport.AppendLine("EL DEPARTAMENTO POR DEFECTO ES 0. IMPOSIBLE REALIZAR LA IMPORTACIÓN.")
                Call My.Computer.FileSystem.WriteAllText(vRapportPath, vReport.ToString, False)
            End If
            Exit Sub
        End If

        ' This is the last of the checks that stop the import. After it, the method returns early
        ' only when no alternative-code files are present.
        If (New DepartmentLookup(False, False)).Leer(vDepartamento) = False Then
            If vRapport Then
                vReport.AppendFormat("EL DEPARTAMENTO ESPECIFICADO: {0} NO EXISTE. IMPOSIBLE REALIZAR LA IMPORTACIÓN." & vbCrLf, vDepartamento)
                Call My.Computer.FileSystem.WriteAllText(vRapportPath, vReport.ToString, False)
            End If
            Exit Sub
        End If
        ''////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
        ''////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
        '' FI COMPROVACIONS GENERALS
        ''////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
        ''////////////////////////////////////////////////////////////////////////////////////////////////////////////////////

        '' Obtenim l'equivalent de la familia del proveedor amb la nostra
        '' Si no trobem equivalència deixarem la genèrica.
        Dim vDsFamiliasProveedor = New DsFamilias.FamiliasDataTable
        ' Holds the mapping from the supplier's family number to the local family code for the
        ' whole import, so the product pass does not query the database per record.
        Dim vTaulaFamiliasProveedor As zTableAdapter = New zTableAdapter
        ' Reset to 0 before each lookup, so a family mapped for one record is never carried over
        ' to the next. A result of 0 means the default family is used.
        Dim vEquivalenciaFamilia As Decimal = 0
        ' Only Codigo and the supplier-family column are loaded, for all families, ordered by
        ' Codigo. When several families share a supplier value, the one with the lowest Codigo is
        ' therefore found first.
        vTaulaFamiliasProveedor.FillMasivo(vDsFamiliasProveedor, "Codigo,Familia_ZensalixAlimentacio", "Familias", "", "Codigo", True, True, "")

        ''////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
        ''////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
        ''////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
        ''PRIMERA PASADA. NOMÉS FICHERS DE PREUS 
        ''////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
        ''////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
        ''////////////////////////////////////////////////////////////////////////////////////////////////////////////////////

        '' Emplenem una taula interna on guardarem els preus dels productes. 
        Dim vDicPreus As New Dictionary(Of Decimal, Decimal)
        ' vCvs holds the lines of the current file and vComponents the "|"-separated fields of one
        ' line. All three passes reuse both.
        Dim vCvs() As String
        Dim vComponents() As String
        Dim vCvsBufer As String

        ' Despite its name, this holds the full text of whichever file is being read, in all three
        ' passes.
        Dim vStrPreu As String
        Dim vIndex As Integer
        ' Assigning a text field to this Decimal converts it implicitly. The Try blocks guard only
        ' the file reads, so a non-numeric code field raises an exception out of the method.
        Dim vCodiArticle As Decimal
        Dim vPreu As Decimal

        ' Only top-level files whose names start with the price prefix are taken. Processed files
        ' get a leading "z", which stops them matching this mask on later runs.
        Dim vFiles = My.Computer.FileSystem.GetFiles(vDirectory, FileIO.SearchOption.SearchTopLevelOnly, {"vrcprccto*.*"})
        For Each vItem In vFiles
            Try
                ' Any read exception reports the file and skips it without renaming it, so the
                ' file stays under its original name and is read again on the next run.
                vStrPreu = zClsAplicacion.FileSystemVB6.ReadAllTextVB6(vItem, 1252)
            Catch vEx As Exception
                If vRapport Then
                    vReport.AppendFormat("EL FICHERO DE PRECIOS: {0} ES DEMASIADO GRANDE O ERRÓNEO Y NO SERÁ PROCESADO." & vbCrLf, vItem)
                    Call My.Computer.FileSystem.WriteAllText(vRapportPath, vReport.ToString, False)
                End If
                Continue For
            End Try

            ' Records are split on CR LF. After trimming, empty or whitespace-only lines are
            ' skipped.
            vCvs = Split(vStrPreu, vbCrLf)
            For vIndex = 0 To vCvs.GetUpperBound(0)
                vCvsBufer = vCvs(vIndex).Trim
                If vCvsBufer <> "" Then
                    vComponents = Split(vCvsBufer, "|")
                    ' A price record needs at least five fields, indices 0 to 4, because either
                    ' price column may be read. Shorter lines and records not marked DET are
                    ' dropped without a report.
                    If vComponents.GetUpperBound(0) >= 4 Then
                        If vComponents(0) = "DET" Then
                            vCodiArticle = vComponents(1)
                            ' The PrecioConIVA setting chooses the column: field 3 when it is
                            ' False, field 4 when it is True. For example, "DET|123|x|2,50|3,03"
                            ' passes "2,50" or "3,03" to CDecRenverel as the price of article 123.
                            If vPreuAmbIVA = False Then
                                vPreu = zDecimales.CDecRenverel(vComponents(3), 0)
                            Else
                                vPreu = zDecimales.CDecRenverel(vComponents(4), 0)
                            End If
                            ' Afegim el preu al sistema.
                            If vDicPreus.ContainsKey(vCodiArticle) = True Then
                                vDicPreus(vCodiArticle) = vPreu
                            Else
                                vDicPreus.Add(vCodiArticle, vPreu)
                            End If
                        End If
                    End If
                End If
            Next
            ' The rename happens only after every line has been read and keeps the file in the
            ' same directory. RenameFile throws if a file with the "z" name already exists there,
            ' and that exception leaves the method.
            My.Computer.FileSystem.RenameFile(vItem, "z" & My.Computer.FileSystem.GetName(vItem))
        Next

        ''////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
        ''////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
        ''////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
        ''SEGONA PASADA. FITXER DE PRODUCTES
        ''////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
        ''////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
        ''////////////////////////////////////////////////////////////////////////////////////////////////////////////////////

        ' Mirem que n'hi hagi.
        Dim vIndexMinTipusIva As Integer = 44

        ' This pass runs after the price pass, so vDicPreus already holds every price from every
        ' price file in the directory. A product with no price in any of them is reported and
        ' skipped.
        vFiles = My.Computer.FileSystem.GetFiles(vDirectory, FileIO.SearchOption.SearchTopLevelOnly, {"vrcrefcto*.*"})
        For Each vItem In vFiles
            Try
                vStrPreu = zClsAplicacion.FileSystemVB6.ReadAllTextVB6(vItem, 1252)
            Catch vEx As Exception
                If vRapport Then
                    vReport.AppendFormat("EL FICHERO DE ARTÍCULOS: {0} ES DEMASIADO GRANDE O ERRÓNEO Y NO SERÁ PROCESADO." & vbCrLf, vItem)
                    Call My.Computer.FileSystem.WriteAllText(vRapportPath, vReport.ToString, False)
                End If
                Continue For
            End Try

            vCvs = Split(vStrPreu, vbCrLf)
            For vIndex = 0 To vCvs.GetUpperBound(0)
                vCvsBufer = vCvs(vIndex).Trim
                If vCvsBufer <> "" Then
                    vComponents = Split(vCvsBufer, "|")
                    ' Els d'alça poden ser de tipus A, M o B, però els de baixa només de A o M
                    If vComponents.GetUpperBound(0) >= vIndexMinTipusIva Then
                        If vComponents(0) = "DET" AndAlso (vComponents(1) = "A" Or vComponents(1) = "M") Then
                            ' Field 4 must be A, M or B, otherwise the record is reported and
                            ' skipped. The VAT code applied further down is chosen from field 1,
                            ' not from this field.
                            If vComponents(4) <> "B" And vComponents(4) <> "M" And vComponents(4) <> "A" Then
                                If vRapport Then
                                    vReport.AppendFormat("IVA INCORRECTO: {0}" & vbCrLf, vCvsBufer)
                                    Call My.Computer.FileSystem.WriteAllText(vRapportPath, vReport.ToString, False)
                                End If
                            Else
                                ' In product records the article code is field 2, whereas price
                                ' records carry it in field 1. It is converted implicitly to
                                ' Decimal.
                                vCodiArticle = vComponents(2)

                                ' Treiem les espc
                                vComponents(44) = vComponents(44).Trim

                                ' Mirem si ens entra el producte.
                                If vArticle.Leer(vCodiArticle) Then
                                    ' Lo hemos encontrado, veamos si sobreescribimos o lo saltamos.
                                    If vSobreescriu Then
                                        ' This branch handles an existing article that may be
                                        ' overwritten. It assigns the same fields as the
                                        ' new-article branch below, so a change to what is
                                        ' imported has to be made in both branches.
                                        vEquivalenciaFamilia = 0
                                        ' Field 9 is placed unquoted into the filter on the
                                        ' supplier-family column, and the first matching row wins.
                                        ' For example, field 9 "12" picks the family whose
                                        ' supplier value is 12, and its Codigo becomes CodFamilia.
                                        ' With no match the value stays 0 and the default family
                                        ' is used.
                                        Dim vFilas0 = vDsFamiliasProveedor.Select(String.Concat("Familia_ZensalixAlimentacio=", vComponents(9)))
                                        For Each vRFam As DsFamilias.FamiliasRow In vFilas0
                                            vEquivalenciaFamilia = vRFam.Codigo
                                            Exit For
                                        Next
                                        If vEquivalenciaFamilia > 0 Then
                                            vArticle.Article.CodFamilia = vEquivalenciaFamilia
                                        Else
                                            vArticle.Article.CodFamilia = vFamilia
                                        End If
                                        ' Subfamily and sales department are always the configured
                                        ' defaults, even when the family was mapped.
                                        vArticle.Article.CodSubfamilia = vSubFamilia
                                        vArticle.Article.Cod_Depto_Venta = vDepartamento

                                        ' The trimmed description is cut to 40 characters: a
                                        ' 52-character text keeps its first 40, and shorter texts
                                        ' are kept whole.
                                        Dim vDescri As String = vComponents(3).Trim
                                        If vDescri.Length > 40 Then
                                            vDescri = vDescri.Substring(0, 40)
                                        End If
                                        vArticle.Article.Descripcion = vDescri
                                        ' The letter in field 1 picks the VAT code: A gives the
                                        ' super-reduced code and M the reduced one. The same code
                                        ' is set for both purchase and sale.
                                        If vComponents(1) = "A" Then
                                            vCodigoIvaArticulo = vCodigoIvaSuperReducido
                                        End If
                                        If vComponents(1) = "M" Then
                                            vCodigoIvaArticulo = vCodigoIvaReducido
                                        End If
                                        If vComponents(1) = "B" Then
                                            vCodigoIvaArticulo = vCodigoIvaGeneral
                                        End If
                                        vArticle.Article.Cod_IVA_Compra = vCodigoIvaArticulo
                                        vArticle.Article.Codigo_IVA_Venta = vCodigoIvaArticulo

                                        ' The price is looked up only after the loaded article has
                                        ' been partly changed. If no price exists, the record is
                                        ' reported and nothing is saved for it.
                                        If vDicPreus.ContainsKey(vCodiArticle) Then
                                            vPreu = vDicPreus.Item(vCodiArticle)
                                        Else
                                            If vRapport Then
                                                vReport.AppendFormat("PARA EL ARTÍCULO CON CÓDIGO {0} NO SE HA ENCONTRADO SU PRECIO >>> {1}" & vbCrLf, vCodiArticle, vCvsBufer)
                                                Call My.Computer.FileSystem.WriteAllText(vRapportPath, vReport.ToString, False)
                                            End If
                                            ' The family loop has already ended here, so Continue
                                            ' For moves on to the next line of the file and skips
                                            ' only this record.
                                            Continue For
                                        End If
                                        ' All five price levels get the same price, and the
                                        ' article is marked as inventory.
                                        vArticle.Article.PVP1 = vPreu
                                        vArticle.Article.PVP2 = vPreu
                                        vArticle.Article.PVP3 = vPreu
                                        vArticle.Article.PVP4 = vPreu
                                        vArticle.Article.PVP5 = vPreu
                                        vArticle.Article.Es_Inventariable = True

                                        ' The trimmed field 44 becomes the ticket, display and
                                        ' kitchen text. Unlike the main description, it is not cut
                                        ' to a length here.
                                        vArticle.Article.Descripcion_Ticket = vComponents(44)
                                        vArticle.Article.Descripcion_Display = vComponents(44)
                                        vArticle.Article.Descripcion_Cocina = vComponents(44)

                                        ' Nulls in the header are filled before validation. An
                                        ' empty list of validation errors is the only condition
                                        ' for saving.
                                        vArticle.RellenaNulosCabecera()
                                        Dim vMiss As String = vArticle.ListaErroresValidacion
                                        If vMiss.Length = 0 Then
                                            ' The first row of line table 3 is taken directly, so
                                            ' that table must contain at least one row at this
                                            ' point.
                                            Dim vRow As DsArticulos.Articulos_CoeficientesRow = vArticle.Lin(3).Rows(0)
                                            vRow.UPC = 0 ' Amagarem les dades del coeficient 1, que és el pseudportaret.
                                            ' A failed save is only appended to the builder. It
                                            ' reaches the report file at the next full write,
                                            ' which is at the latest at the end of the method.
                                            If vArticle.Grabar(False, True, True, True) = False Then
                                                If vRapport Then
                                                    vReport.AppendFormat("AL INTENTAR GRABAR EL ARTÍCULO {0}, SE HA PRODUCIDO UN ERROR >>> {1}" & vbCrLf, vCodiArticle, vCvsBufer)
                                                End If
                                            End If
                                        Else
                                            If vRapport Then
                                                vReport.AppendFormat("EL ARTÍCULO {0} TIENE LOS SIGUIENTES ERRORES DE VALIDACIÓN: {1} >>> {2}" & vbCrLf, vCodiArticle, vMiss, vCvsBufer)
                                            End If
                                        End If

                                    Else
                                        ' When the article exists and overwriting is off, the
                                        ' record is only reported; the article is not touched.
                                        If vRapport Then
                                            vReport.AppendFormat("EL ARTÍCULO {0} YA EXISTE Y NO SE HA AUTORIZADO SU SOBREESCRITURA >>> {1}" & vbCrLf, vCodiArticle, vCvsBufer)
                                        End If
                                    End If
                                Else
                                    ' No hi és, normal. Cal crear-lo.
                                    If vDicPreus.ContainsKey(vCodiArticle) Then
                                        ' For a new article the price is checked before Nuevo, so
                                        ' no article is started for a product that has no price.
                                        vPreu = vDicPreus.Item(vCodiArticle)
                                    Else
                                        If vRapport Then
                                            vReport.AppendFormat("PARA EL ARTÍCULO CON CÓDIGO {0} NO SE HA ENCONTRADO SU PRECIO >>> {1}" & vbCrLf, vCodiArticle, vCvsBufer)
                                            Call My.Computer.FileSystem.WriteAllText(vRapportPath, vReport.ToString, False)
                                        End If
                                        Continue For
                                    End If
                                    ' Nuevo starts an article with the code from field 2. The
                                    ' assignments that follow mirror the overwrite branch.
                                    vArticle.Nuevo(vCodiArticle)

                                    vEquivalenciaFamilia = 0
                                    Dim vFilas1 = vDsFamiliasProveedor.Select(String.Concat("Familia_ZensalixAlimentacio=", vComponents(9)))
                                    For Each vRFam As DsFamilias.FamiliasRow In vFilas1
                                        vEquivalenciaFamilia = vRFam.Codigo
                                        Exit For
                                    Next
                                    If vEquivalenciaFamilia > 0 Then
                                        vArticle.Article.CodFamilia = vEquivalenciaFamilia
                                    Else
                                        vArticle.Article.CodFamilia = vFamilia
                                    End If
                                    vArticle.Article.CodSubfamilia = vSubFamilia
                                    vArticle.Article.Cod_Depto_Venta = vDepartamento

                                    Dim vDesc As String = vComponents(3).Trim
                                    If vDesc.Length > 40 Then
                                        vDesc = vDesc.Substring(0, 40)
                                    End If
                                    vArticle.Article.Descripcion = vDesc
                                    If vComponents(1) = "A" Then
                                        vCodigoIvaArticulo = vCodigoIvaSuperReducido
                                    End If
                                    If vComponents(1) = "M" Then
                                        vCodigoIvaArticulo = vCodigoIvaReducido
                                    End If
                                    If vComponents(1) = "B" Then
                                        vCodigoIvaArticulo = vCodigoIvaGeneral
                                    End If
                                    vArticle.Article.Cod_IVA_Compra = vCodigoIvaArticulo
                                    vArticle.Article.Codigo_IVA_Venta = vCodigoIvaArticulo

                                    vArticle.Article.PVP1 = vPreu
                                    vArticle.Article.PVP2 = vPreu
                                    vArticle.Article.PVP3 = vPreu
                                    vArticle.Article.PVP4 = vPreu
                                    vArticle.Article.PVP5 = vPreu
                                    vArticle.Article.Es_Inventariable = True

                                    vArticle.Article.Descripcion_Ticket = vComponents(44)
                                    vArticle.Article.Descripcion_Display = vComponents(44)
                                    vArticle.Article.Descripcion_Cocina = vComponents(44)

                                    vArticle.RellenaNulosCabecera()
                                    Dim vMiss As String = vArticle.ListaErroresValidacion
                                    If vMiss.Length = 0 Then
                                        Dim vRow As DsArticulos.Articulos_CoeficientesRow = vArticle.Lin(3).Rows(0)
                                        vRow.UPC = 0 ' Amagarem les dades del coeficient 1, que és el pseudportaret.
                                        If vArticle.Grabar(False, True, True, True) = False Then
                                            If vRapport Then
                                                vReport.AppendFormat("AL INTENTAR GRABAR EL ARTÍCULO {0}, SE HA PRODUCIDO UN ERROR >>> {1}" & vbCrLf, vCodiArticle, vCvsBufer)
                                            End If
                                        End If
                                    Else
                                        If vRapport Then
                                            vReport.AppendFormat("EL ARTÍCULO {0} TIENE LOS SIGUIENTES ERRORES DE VALIDACIÓN: {1} >>> {2}" & vbCrLf, vCodiArticle, vMiss, vCvsBufer)
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            Next
            ' The product file is renamed even when some of its records were rejected; from then
            ' on those records survive only in the report.
            My.Computer.FileSystem.RenameFile(vItem, "z" & My.Computer.FileSystem.GetName(vItem))
        Next

        ''////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
        ''////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
        ''////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
        ''TERCERA PASADA. FITXER DE CODIS ALTERNATIUS DE VENDA O COMUN
        ''////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
        ''////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
        ''////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
        ' Mirem que n'hi hagi.
        vFiles = My.Computer.FileSystem.GetFiles(vDirectory, FileIO.SearchOption.SearchTopLevelOnly, {"vrceancto*.*"})
        ' Si no en troba cap, sortim.
        If vFiles.Count = 0 Then
            ' With no alternative-code files present, the report from the first two passes is
            ' written here before returning. Otherwise it is written at the end of the method.
            If vRapport Then
                Call My.Computer.FileSystem.WriteAllText(vRapportPath, vReport.ToString, False)
            End If
            Exit Sub
        End If

        ' Main and alternative codes are read as Decimal. The alternative code is stored as text
        ' when the line is created.
        Dim vCodiPrincipal As Decimal
        Dim vCodiAlternatiu As Decimal

        For Each vItem In vFiles
            Try
                ' Same read-failure handling as the other passes: report the file, skip it, leave
                ' it unrenamed.
                vStrPreu = zClsAplicacion.FileSystemVB6.ReadAllTextVB6(vItem, 1252)
            Catch vEx As Exception
                If vRapport Then
                    vReport.AppendFormat("EL FICHERO DE CÓDIGOS ALTERNATIVOS: {0} ES DEMASIADO GRANDE O ERRÓNEO Y NO SERÁ PROCESADO." & vbCrLf, vItem)
                    Call My.Computer.FileSystem.WriteAllText(vRapportPath, vReport.ToString, False)
                End If
                Continue For
            End Try

            vCvs = Split(vStrPreu, vbCrLf)
            For vIndex = 0 To vCvs.GetUpperBound(0)
                vCvsBufer = vCvs(vIndex).Trim
                If vCvsBufer <> "" Then
                    vComponents = Split(vCvsBufer, "|")

                    ' A record needs at least four fields, DET in field 0, and A, M or S in field
                    ' 1. AndAlso checks the length before field 1 is read, and other records are
                    ' ignored without a report.
                    If vComponents.GetUpperBound(0) >= 3 AndAlso vComponents(0) = "DET" AndAlso (vComponents(1) = "A" Or vComponents(1) = "M" Or vComponents(1) = "S") Then

                        ' Field 3 holds the main article code and field 2 the alternative code;
                        ' note that the field order is the reverse of the variable order.
                        vCodiPrincipal = vComponents(3)
                        vCodiAlternatiu = vComponents(2)

                        ' The checks run in order, main code positive, then alternative code
                        ' positive, then the two different, and each record gets only the first
                        ' message that applies. For example, "DET|A|500|500" is rejected because
                        ' both codes are equal.
                        If vCodiPrincipal <= 0 Then
                            If vRapport Then
                                vReport.AppendFormat("EL CÓDIGO PRINCIPAL {0} ES INCORRECTO >>> {1}" & vbCrLf, vCodiPrincipal, vCvsBufer)
                                Call My.Computer.FileSystem.WriteAllText(vRapportPath, vReport.ToString, False)
                            End If
                        ElseIf vCodiAlternatiu <= 0 Then
                            If vRapport Then
                                vReport.AppendFormat("EL CÓDIGO ALTERNATIVO {0} ES INCORRECTO >>> {1}" & vbCrLf, vCodiAlternatiu, vCvsBufer)
                                Call My.Computer.FileSystem.WriteAllText(vRapportPath, vReport.ToString, False)
                            End If
                        ElseIf vCodiPrincipal = vCodiAlternatiu Then
                            If vRapport Then
                                vReport.AppendFormat("EL CÓDIGO PRINCIPAL {0} ES IGUAL AL ALTERNATIVO >>> {1}" & vbCrLf, vCodiPrincipal, vCvsBufer)
                                Call My.Computer.FileSystem.WriteAllText(vRapportPath, vReport.ToString, False)
                            End If
                        Else
                            ' Jugarem amb les taules, no amb els objectes.
                            Dim vRowAlAl As DsArticulos.Articulos_AlternativosRow
                            ' Mirem que el CODI ALTERNATIU encara no sigui a la base de dades als CODIS PRINCIPALS.
                            If objImpCodAlternativo.Leer(vCodiAlternatiu) Then
                                If vRapport Then
                                    vReport.AppendFormat("EL CÓDIGO ALTERNATIVO {0} YA EXISTE COMO CÓDIGO PRINCIPAL >>> {1}" & vbCrLf, vCodiAlternatiu, vCvsBufer)
                                    Call My.Computer.FileSystem.WriteAllText(vRapportPath, vReport.ToString, False)
                                End If
                                Continue For
                            End If
                            ' Mirem que el CODI ALTERNATIU no estigui ja a la base de dades als ALTERNATIUS de venda o comuns.
                            Dim vFil = "Codigo_Alternativo='" & vCodiAlternatiu & "' AND (Tipo=2 OR Tipo=3)"
                            vTaulaArticulos.Fill(vDsAlAl, "*", "Articulos_Alternativos", vFil, "", False, True, "")
                            vRowAlAl = Nothing
                            ' Takes the first row, or leaves Nothing when the query returned no
                            ' rows.
                            For Each vRowAlAl In vDsAlAl.Select()
                                Exit For
                            Next
                            If vRowAlAl IsNot Nothing Then
                                If vRapport Then
                                    vReport.AppendFormat("EL CÓDIGO ALTERNATIVO {0} YA EXISTE COMO CÓDIGO ALTERNATIVO DE VENTA O COMPRA-VENTA EN UN ARTÍCULO >>> {1}" & vbCrLf, vCodiAlternatiu, vCvsBufer)
                                End If
                                Continue For
                            End If
                            ' De moment no cal que vaigi a la pestanya general. Els que s'afegeixin s'entén que són de venda o compra-venda.
                            ' Afegim el CODI ALTERNATIU (com a ALTERNATIU DE VENDA O COMPRA-VENTA)
                            If objImpCodAlternativo.Leer(vCodiPrincipal) Then
                                Dim vAn As DsArticulos.Articulos_AlternativosRow = objImpCodAlternativo.Lin(5).NewRow
                                vAn.Codigo = vCodiPrincipal

                                Dim vMaxLin = CDec(objImpCodAlternativo.Lineas_MaximoValorEntero(5, "Linea") + 1)
                                If vMaxLin > 99999 Then
                                    If vRapport Then
                                        vReport.AppendFormat("NO ES POSIBLE CREAR MÁS LÍNEAS DE CÓDIGOS ALTERNATIVOS, YA QUE SE EXCEDE DEL MÁXIMO DE 99999 >>> {0}" & vbCrLf, vCvsBufer)
                                    End If
                                    Continue For
                                End If

                                vAn.Linea = vMaxLin
                                ' The code passes through a Decimal, so leading zeros in the file
                                ' are lost: field "00123" is stored as "123". The duplicate search
                                ' above builds its filter from the same Decimal form.
                                vAn.Codigo_Alternativo = vCodiAlternatiu.ToString
                                vAn.Codigo_Proveedor = 0
                                vAn.Unidades = 1
                                ' Type 3 is one of the two types the duplicate search checks, so
                                ' every line added here counts in later checks.
                                vAn.Tipo = 3

                                ' The row is added to table 5 and the whole article is then saved.
                                ' A failed save is only appended to the report.
                                objImpCodAlternativo.Lin(5).Rows.Add(vAn)
                                If objImpCodAlternativo.Grabar(False, True, True, True) = False Then
                                    '' Error!

                                    If vRapport Then
                                        vReport.AppendFormat("SE HA PRODUCIDO UN ERROR AL GRABAR LA LÍNEA DE CÓDIGOS ALTERNATIVOS >>> {0}" & vbCrLf, vCvsBufer)
                                    End If
                                End If
                            Else
                                If vRapport Then
                                    vReport.AppendFormat("EL ARTÍCULO CON CÓDIGO PRINCIPAL {0} NO EXISTE. IMPOSIBLE CREAR CÓDIGOS ALTERNATIVOS. >>> {1}" & vbCrLf, vCodiPrincipal, vCvsBufer)
                                End If
                            End If
                        End If
                    End If
                End If
            Next
            ' The file is renamed after all its records, whatever the outcome of each one.
            My.Computer.FileSystem.RenameFile(vItem, "z" & My.Computer.FileSystem.GetName(vItem))
        Next

        ' Final write, replacing the report file with every message from all three passes.
        If vRapport Then
            Call My.Computer.FileSystem.WriteAllText(vRapportPath, vReport.ToString, False)
        End If

    End Sub
#End Region

#Region "Albaranes de Zensalix Alimentación"
    ''' <summary>
    ''' Each file becomes at most one purchase delivery note in series pSerie, for the default
    ''' supplier and warehouse. pIvaA, pIvaM and pIvaB are the rates given to line letters A, M and
    ''' B. Report text is built up in a string and rewritten whole to the report file.
    ''' </summary>
    Public Shared Sub ImportPurchaseNotes(ByVal pQR4 As DsImportaciones.DTZensalix2Row, ByVal pSerie As String, ByVal pIvaA As Decimal, ByVal pIvaM As Decimal, ByVal pIvaB As Decimal, ByVal pCorregir As Boolean)
        ' A plain string gathers the report here. Each write passes append False, so the file
        ' always holds the full text up to that point.
        Dim vErrores As String = ""
        Dim vRapport = pQR4.Rapport
        Dim vRapportPath = pQR4.FicheroRapport

        ' The directory, supplier and warehouse come from the settings row. A missing directory
        ' returns before anything is reported.
        Dim vDirectory = pQR4.RutaAlbaC
        Dim vProveedor = pQR4.AlbaCProveedor
        Dim vAlmacen = pQR4.AlbaCAlmacen

        If My.Computer.FileSystem.DirectoryExists(vDirectory) = False Then Exit Sub

        Dim vTaula As New zTableAdapter
        Dim vDsIvas As New DsIva.IvaDataTable
        ' objImpAlbC builds and saves each note. objNumAlbC is used only to ask for the next free
        ' number in the series.
        Dim objImpAlbC As New PriceUpdater2(True, False)
        Dim objNumAlbC As New PriceUpdater2(False, False)
        ' Used only to read articles, to check that a line's article exists and is inventory, and
        ' to copy its description.
        Dim vArticulo As New ArticuloMantenimiento(False, False, False, False, False, False, False, False, False, False, False)

        If vRapport Then
            vErrores &= "*ALBARANES DE COMPRA*" & vbCrLf
        End If

        ''////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
        ''////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
        '' COMPROVEM PROVEDOR PER DEFECTE, ALMACÉN PER DEFECTE
        ''////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
        ''////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
        If (New SupplierReader).Leer(vProveedor) = False Then
            ' A supplier that does not exist stops the import before the VAT rates are checked.
            ' The warehouse check below stops it in the same way.
            If vRapport Then
                vErrores &= String.Format("EL PROVEEDOR ESPECIFICADO POR DEFECTO: {0} NO EXISTE.", vProveedor) & vbCrLf
                Call My.Computer.FileSystem.WriteAllText(vRapportPath, vErrores, False)
            End If
            Exit Sub
        End If

        If (New WarehouseLookup).Leer(vAlmacen) = False Then
            If vRapport Then
                vErrores &= String.Format("EL ALMACÉN ESPECIFICADO POR DEFECTO: {0} NO EXISTE.", vAlmacen) & vbCrLf
                Call My.Computer.FileSystem.WriteAllText(vRapportPath, vErrores, False)
            End If
            Exit Sub
        End If
        ''////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
        ''////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
        '' FI COMPROVACIONS GENERALS
        ''////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
        ''////////////////////////////////////////////////////////////////////////////////////////////////////////////////////

        ''////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
        ''////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
        '' INICIALLIZEM ELS CODIS DE IVA
        ''////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
        ''////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
        vTaula.Fill(vDsIvas, "*", "Iva", "", "Codigo", False, True, "")
        ' Same first-row lookup as in the article import, matching the rate in the Iva column and
        ' taking the row's Codigo.
        Dim vRowIva As DsIva.IvaRow
        Dim vFiltre As String
        Dim vCodigoIvaSuperReducido As Decimal
        Dim vPorIvaSuperReducido As Decimal
        Dim vCodigoIvaReducido As Decimal
        Dim vPorIvaReducido As Decimal
        Dim vCodigoIvaGeneral As Decimal
        Dim vPorIvaGeneral As Decimal

        ' Here the rate goes into the filter unquoted: for example, pIvaA 4 gives Iva=4.
        vFiltre = "Iva=" & pIvaA
        vRowIva = Nothing
        For Each vRowIva In vDsIvas.Select(vFiltre)
            Exit For
        Next
        ' Both code and percentage are kept, because every note line stores both.
        If vRowIva IsNot Nothing Then
            vCodigoIvaSuperReducido = vRowIva.Codigo
            vPorIvaSuperReducido = vRowIva.Iva
        Else
            If vRapport Then
                vErrores &= String.Format("ALGUNO DE LOS IVA'S NECESARIOS NO EXISTE EN LA TABLA DE IVA.") & vbCrLf
                Call My.Computer.FileSystem.WriteAllText(vRapportPath, vErrores, False)
            End If
            Exit Sub
        End If

        vFiltre = "Iva=" & pIvaM
        vRowIva = Nothing
        For Each vRowIva In vDsIvas.Select(vFiltre)
            Exit For
        Next
        If vRowIva IsNot Nothing Then
            vCodigoIvaReducido = vRowIva.Codigo
            vPorIvaReducido = vRowIva.Iva
        Else
            If vRapport Then
                vErrores &= String.Format("ALGUNO DE LOS IVA'S NECESARIOS NO EXISTE EN LA TABLA DE IVA.") & vbCrLf
                Call My.Computer.FileSystem.WriteAllText(vRapportPath, vErrores, False)
            End If
            Exit Sub
        End If

        vFiltre = "Iva=" & pIvaB
        vRowIva = Nothing
        For Each vRowIva In vDsIvas.Select(vFiltre)
            Exit For
        Next
        If vRowIva IsNot Nothing Then
            vCodigoIvaGeneral = vRowIva.Codigo
            vPorIvaGeneral = vRowIva.Iva
        Else
            If vRapport Then
                vErrores &= String.Format("ALGUNO DE LOS IVA'S NECESARIOS NO EXISTE EN LA TABLA DE IVA.") & vbCrLf
                Call My.Computer.FileSystem.WriteAllText(vRapportPath, vErrores, False)
            End If
            Exit Sub
        End If
        ''////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
        ''////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
        '' FI CODIS IVA
        ''////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
        ''////////////////////////////////////////////////////////////////////////////////////////////////////////////////////

        Dim vFiles = My.Computer.FileSystem.GetFiles(vDirectory, FileIO.SearchOption.SearchTopLevelOnly, {"envfradis*.*"})

        ' vStrPreu holds the whole text of the current note file.
        Dim vStrPreu As String
        Dim vCvs() As String
        Dim vComponents() As String
        Dim vCvsBufer As String
        Dim vIndex As Integer

        ' A header must reach index 4 (the type field) and a line must reach index 15 (the unit
        ' price), so they need at least 5 and 16 fields.
        Dim vIndexMinCab As Integer = 4
        Dim vIndexMinLin As Integer = 15

        ' Numbers the accepted lines of the current note from 1. It is reset by every header.
        Dim vItemAutoinc As Decimal
        Dim vCodigoArticulo As Decimal
        ' Marks a file whose note must not be saved. It is cleared at the start of each file.
        Dim vObsolete As Boolean

        For Each vItem In vFiles
            vObsolete = False
            Try
                ' If the read fails, the file is reported and skipped. Continue For jumps past the
                ' rename, so the file is tried again on the next run.
                vStrPreu = zClsAplicacion.FileSystemVB6.ReadAllTextVB6(vItem, 1252)
            Catch vEx As Exception
                If vRapport Then
                    vErrores &= String.Format("EL FICHERO DE ALBARANES DE COMPRA: {0} ES DEMASIADO GRANDE O ERRÓNEO Y NO SERÁ PROCESADO.", vItem) & vbCrLf
                    Call My.Computer.FileSystem.WriteAllText(vRapportPath, vErrores, False)
                End If
                vObsolete = True
                Continue For
            End Try

            vCvs = Split(vStrPreu, vbCrLf)
            For vIndex = 0 To vCvs.GetUpperBound(0)
                vCvsBufer = vCvs(vIndex).Trim
                If vCvsBufer <> "" Then
                    '###############################################################################################################################################################################################################################################################################################################################################################################################################
                    '###############################################################################################################################################################################################################################################################################################################################################################################################################
                    '###############################################################################################################################################################################################################################################################################################################################################################################################################
                    ' VUELCO EL ARCHIVO CON SIGNIFICATIVO ESFUERZO 
                    '###############################################################################################################################################################################################################################################################################################################################################################################################################
                    '###############################################################################################################################################################################################################################################################################################################################################################################################################
                    '###############################################################################################################################################################################################################################################################################################################################################################################################################
                    vComponents = Split(vCvsBufer, "|")
                    ' Field 0 decides the record type: CAB starts the note, LIN adds a line, CHK
                    ' stops reading, and any other value is ignored.
                    Select Case vComponents(0)
                        Case "CAB"
                            If vComponents.GetUpperBound(0) >= vIndexMinCab Then
                                ' An invalid date marks the file and stops reading it. The file is
                                ' still renamed below, so it will not be retried.
                                If ArticleImporter2.EsFechaValida(vComponents(2)) = False Then
                                    vObsolete = True
                                    If vRapport Then
                                        vErrores &= String.Format("LA FECHA DEL ALBARÁN DE COMPRA: {0} ES INCORRECTA >>> {1}", vComponents(2), vCvsBufer) & vbCrLf
                                    End If
                                    Exit For
                                End If
                                Dim vFechaBuff As Date = ArticleImporter2.ConvertirFecha(vComponents(2))
                                ' De moment, no trataré els albaranes de rectificación
                                If vComponents(4) <> "D" Then
                                    vObsolete = True
                                    If vRapport Then
                                        vErrores &= String.Format("EL ALBARÁN {0} ES DE RECTIFICACIÓN. IMPOSIBLE PROCESARLO. >>> {1}", vItem, vCvsBufer) & vbCrLf
                                    End If
                                    Exit For
                                End If

                                ' A number is taken from the series before the header is
                                ' validated. A result of 0 means no number could be given, and the
                                ' file is abandoned.
                                Dim vAlbaranNuevoID As Decimal = objNumAlbC.SiguienteNumero(pSerie, "")
                                If vAlbaranNuevoID = 0 Then
                                    If vRapport Then
                                        vErrores &= String.Format("IMPOSIBLE CREAR EL ALBARÁN DE COMPRA {0}: NO ES POSIBLE PUES O SE HA LLEGADO AL LÍMITE O SE SOBREESCRIBIRÍAN ALBARANES >>> {1}", vItem, vCvsBufer) & vbCrLf
                                    End If
                                    vObsolete = True
                                    Exit For
                                End If

                                ' Agafem les pk i preus per defecte. Neteja les variables.
                                objImpAlbC.Nuevo(pSerie, vAlbaranNuevoID)
                                ' Both the note date and the delivery date come from field 2. The
                                ' supplier's own note number is left empty, the note type is 1,
                                ' and it is not VAT-exempt.
                                objImpAlbC.Cabecera.Cod_Proveedor = vProveedor
                                objImpAlbC.Cabecera.Fecha_Albaran = vFechaBuff
                                objImpAlbC.Cabecera.Fecha_Entrega = vFechaBuff
                                objImpAlbC.Cabecera.Cod_Alba_Proveedor = ""
                                objImpAlbC.Cabecera.Cod_Almacen = vAlmacen
                                objImpAlbC.Cabecera.Tipo_Albaran = 1
                                objImpAlbC.Cabecera.IVA_Exento = False

                                ' Nulls in the header are filled before validation. Any validation
                                ' message abandons the file before any line is read.
                                objImpAlbC.RellenaNulosCabecera()
                                Dim vMiss As String = objImpAlbC.ListaErroresValidacion
                                If vMiss <> "" Then

                                    If vRapport Then
                                        vErrores &= String.Format("EL ALBARÁN DE COMPRA {0} TIENE LOS SIGUIENTES ERRORES DE VALIDACIÓN: {1} >>> {2}", vItem, vMiss, vCvsBufer) & vbCrLf
                                    End If
                                    vObsolete = True
                                    Exit For
                                End If
                                ' Line numbering restarts for the note just created, so its first
                                ' accepted line gets 1.
                                vItemAutoinc = 0
                            Else
                                If vRapport Then
                                    vErrores &= String.Format("EL ALBARÁN DE COMPRA {0} TIENE UNA CABECERA CON UN NÚMERO INCORRECTO DE CAMPOS >>> {1}", vItem, vCvsBufer) & vbCrLf
                                End If
                                vObsolete = True
                                Exit For
                            End If
                        Case "LIN"
                            Dim vCodIvaCalculado As Decimal
                            Dim vPorIvaCalculado As Decimal
                            Dim vDesArt As String
                            Dim vUnidades As Decimal
                            Dim vPreu As Decimal
                            ' Line records with fewer than 16 fields are ignored without a report.
                            If vComponents.GetUpperBound(0) >= vIndexMinLin Then
                                ' Each failed check below reports the line and skips only that
                                ' line. The note is still saved later with its remaining lines.
                                If zDecimales.TryParseRenverel(vComponents(1), vCodigoArticulo) = False Then
                                    If vRapport Then
                                        vErrores &= String.Format("EL CÓDIGO DEL ARTÍCULO {0} NO ES VÁLIDO >>> {1}", vComponents(1), vCvsBufer) & vbCrLf
                                    End If
                                    Continue For
                                End If
                                If vCodigoArticulo <= 0 Then
                                    If vRapport Then
                                        vErrores &= String.Format("EL CÓDIGO DEL ARTÍCULO {0} DEBE SER MAYOR QUE CERO >>> {1}", vCodigoArticulo, vCvsBufer) & vbCrLf
                                    End If
                                    Continue For
                                End If

                                If vArticulo.Leer(vCodigoArticulo) = False Then
                                    If vRapport Then
                                        vErrores &= String.Format("EL ARTÍCULO {0} NO EXISTE EN LA BASE DE DATOS >>> {1}", vCodigoArticulo, vCvsBufer) & vbCrLf
                                    End If
                                    Continue For
                                End If

                                ' Only inventory articles may appear on a note; other articles are
                                ' reported and their lines skipped.
                                If vArticulo.Article.Es_Inventariable = False Then
                                    If vRapport Then
                                        vErrores &= String.Format("EL ARTÍCULO {0} NO ES INVENTARIABLE >>> {1}", vCodigoArticulo, vCvsBufer) & vbCrLf
                                    End If
                                    Continue For
                                End If

                                ' The line description is copied from the article master, not
                                ' taken from the file.
                                vDesArt = vArticulo.Article.Descripcion

                                If zDecimales.TryParseRenverel(vComponents(8), vUnidades) = False Then
                                    If vRapport Then
                                        vErrores &= String.Format("EL CAMPO 'UNIDADES' {0} NO ES CORRECTO >>> {1}", vComponents(8), vCvsBufer) & vbCrLf
                                    End If
                                    Continue For
                                End If
                                If zDecimales.TryParseRenverel(vComponents(15), vPreu) = False Then
                                    If vRapport Then
                                        vErrores &= String.Format("EL CAMPO 'IMPORTE UNITARIO' {0} NO ES CORRECTO >>> {1}", vComponents(15), vCvsBufer) & vbCrLf
                                    End If
                                    Continue For
                                End If
                                ' Field 3 must be A, M or B; D or any other value skips the line.
                                If (vComponents(3) <> "A" AndAlso vComponents(3) <> "M" AndAlso vComponents(3) <> "B") Then
                                    If vRapport Then
                                        vErrores &= String.Format("EL CAMPO DE IVA: {0} ES INCORRECTO O DE TIPO 'D' Y NO SE PROCESARÁ LA LÍNEA >>> {1}", vComponents(3), vCvsBufer) & vbCrLf
                                    End If
                                    Continue For
                                End If
                                ' Maps the letter to the VAT code and percentage found at the
                                ' start. For example, "B" gives the general-rate code together
                                ' with its percentage from the IVA table.
                                Select Case vComponents(3)
                                    Case "A"
                                        vCodIvaCalculado = vCodigoIvaSuperReducido
                                        vPorIvaCalculado = vPorIvaSuperReducido
                                    Case "M"
                                        vCodIvaCalculado = vCodigoIvaReducido
                                        vPorIvaCalculado = vPorIvaReducido
                                    Case "B"
                                        vCodIvaCalculado = vCodigoIvaGeneral
                                        vPorIvaCalculado = vPorIvaGeneral
                                End Select


                                Dim vLin As DsAlbaranesC.AlbaranesC_LineasRow
                                ' The line is attached to the note created by the last header.
                                ' Only accepted lines advance the counter, so five lines of which
                                ' three pass are numbered 1, 2 and 3 with no gaps.
                                vLin = objImpAlbC.Lin(1).NewRow
                                vLin.Serie_Albaran = pSerie
                                vLin.Codigo = objImpAlbC.Cabecera.Codigo
                                vItemAutoinc += 1
                                vLin.Linea = CInt(vItemAutoinc)
                                vLin.Cod_Articulo = vCodigoArticulo
                                vLin.Descripcion_Articulo = vDesArt
                                ' Units pass through FUdsAlmacen before they are stored. Discount
                                ' and free units are 0, and the coefficient and its index are both
                                ' 1.
                                vLin.Uds = zDecimales.FUdsAlmacen(vUnidades)
                                vLin.Precio = vPreu
                                vLin.Dto = 0
                                vLin.Cod_IVA = vCodIvaCalculado
                                vLin.Por_IVA = vPorIvaCalculado
                                vLin.Uds_Regaladas = 0
                                vLin.Coeficiente = 1
                                vLin.Indice_Coeficiente = 1
                                vLin.Cod_Almacen = vAlmacen
                                objImpAlbC.Lin(1).Rows.Add(vLin)
                            End If
                        ' CHK ends the reading of this file; any records after it are ignored.
                        Case "CHK"
                            Exit For
                    End Select
                End If
            Next
            ' The note is saved only when nothing marked the file. The whole note, header and
            ' lines, is validated once more first.
            If vObsolete = False Then

                Dim vMiss As String = objImpAlbC.ListaErroresValidacion
                If vMiss <> "" Then
                    If vRapport Then
                        vErrores &= String.Format("INTENTANDO CREAR EL ALBARÁN {0} SE HAN PRODUCIDO LOS SIGUIENTES ERRORES DE VALIDACIÓN: {1} >>> {2}", vItem, vMiss, vCvsBufer) & vbCrLf
                    End If
                    ' Continue For here skips the rename, so a note that fails this final
                    ' validation leaves its file under the original name, to be read again on the
                    ' next run.
                    Continue For
                End If

                ' A failed save marks the file, but the file is still renamed below and will not
                ' be retried.
                If objImpAlbC.Grabar(False, True, True, True) = False Then
                    If vRapport Then
                        vErrores &= String.Format("INTENTANDO GRABAR EL ALBARÁN {0} SE HAN PRODUCIDO LOS SIGUIENTES ERRORES DE VALIDACIÓN: {1} >>> {2}", vItem, vMiss, vCvsBufer) & vbCrLf
                    End If
                    vObsolete = True
                End If


            End If
            ' Every file that was read is renamed here except those skipped at the final
            ' validation, including files abandoned for a bad header, date, type or number.
            My.Computer.FileSystem.RenameFile(vItem, "z" & My.Computer.FileSystem.GetName(vItem))
        Next

        ' Final write, replacing the report file with all messages from this import.
        If vRapport Then
            Call My.Computer.FileSystem.WriteAllText(vRapportPath, vErrores, False)
        End If

    End Sub
#End Region

End Class
#End If
