Imports CapaDatos
Imports CapaDatos.DsImportaciones
Imports CapaUtil
Imports CapaUtil.zDecimales

Partial Public Class ArticleImporter2
    ''' <summary>
    ''' Imports the size-and-colour article file named in fila. The file is read twice: the first
    ''' pass lists the header codes that may be imported, and the second validates each line and
    ''' builds the articles. A line starts with C (article header), L (one variant of the last
    ''' header) or S (save the last header).
    ''' </summary>
    Public Shared Sub ImportTyCArticles(fila As DTImportRow, fExcel As Boolean)
        ' The report flag and every option are read from fila once, here. The rest of the method
        ' uses only these locals and never reads fila again.
        Dim qUIER As Boolean = fila.Rapport
        Dim qUEREACHIVO As String = fila.FicheroRapport
        Dim ArchivoArticulos As String = fila.FicheroArticulosTyC
        Dim CrearIVACom As Boolean = fila.ArtTyCCrearIVAC
        Dim CrearIVAVen As Boolean = fila.ArtTyCCrearIVAV
        Dim CrearProveedor As Boolean = fila.ArtTyCCrearProveedor
        Dim CrearFamilia As Boolean = fila.ArtTyCCrearFamilia
        Dim CrearSubFamilia As Boolean = fila.ArtTyCCrearSubfamilia
        Dim CrearDepartamento As Boolean = fila.ArtTyCCrearDepartamento
        ' The separator splits every line in both passes and is handed to ValidateLineFormat. The
        ' value lists inside a header are split on backslashes instead, so a value in those lists
        ' cannot contain this separator without being cut into extra fields.
        Dim CaracterSeparador As String = ResolveSeparator(fila.Separador)
        ' When the file does not exist the method returns at once, with nothing logged.
        If My.Computer.FileSystem.FileExists(ArchivoArticulos) Then
            ' With qUIER off, every AddLogLine call below is skipped. Rejected lines leave no
            ' trace, but the import still goes on.
            If qUIER Then
                ' Called once, with the report file name and fExcel, before any WriteRapportLine
                ' below. Every report line in this method is written only when qUIER is True.
                EventLogger.WriteLog(qUEREACHIVO, fExcel)
            End If

            ' Filled once, before both passes, with the existing article codes. It tells a header
            ' for a new article from one for an article already in the catalogue.
            Dim lTodos As New DsArticulos.ArticulosDataTable
            ' Serves only the Fill of lTodos below. Each lookup table has its own adapter,
            ' declared next, and none of them is reused for another table.
            Dim zzazTideArticulos As New CapaUtil.zTableAdapter
            ' One ArticuloMantenimiento serves every article in the file. Each header calls Nuevo
            ' or Leer on it, and L and S lines act on whichever article it holds at that moment.
            Dim fGrabar As New ArticuloMantenimiento(False, False, True, False, False, False, True, True, False, False, False)
            ' Receives the message from ValidateHeader and then the one from ValidateLineFormat.
            ' An empty string means the check passed.
            Dim tError As String = ""

            ' Each of these adapters fills one lookup table once, before the two passes. After
            ' that the tables are kept current by adding rows for records created during the run.
            ' The exception is Articulos_TyC, which is refilled for every header that reaches its
            ' save preparation.
            Dim zzazTideIva As New CapaUtil.zTableAdapter
            Dim zzazTideFamilias As New CapaUtil.zTableAdapter
            Dim zzazTideSubFamilias As New CapaUtil.zTableAdapter
            Dim zzazTideProveedores As New CapaUtil.zTableAdapter
            Dim zzazTideDepartamentos As New CapaUtil.zTableAdapter
            Dim zzazTideTemporadas As New CapaUtil.zTableAdapter
            Dim zzazTideIdArticulos_TyC As New CapaUtil.zTableAdapter
            ' In-memory copies of the lookup tables. FindByCodigo on them decides whether a
            ' family, subfamily, supplier, department or Temporada exists. A record created
            ' earlier in the run counts as existing once its row has been added.
            Dim lIva As New DsIva.IvaDataTable
            Dim lFamilias As New CapaDatos_Stocks.DsFamilias.FamiliasDataTable
            Dim lSubFamilias As New CapaDatos_Stocks.DsSubFamilias.SubFamiliasDataTable
            Dim lProveedores As New CapaDatos_Stocks.DsProveedores.ProveedoresDataTable
            Dim lDepartamentos As New DsDepartamentos.DepartamentosDataTable
            Dim lTemporadas As New DsTemporadas.TemporadasDataTable
            Dim lIdArticulos_TyC_Definicion As New DsArticulos.Articulos_TyC_DefinicionDataTable
            Dim lIdArticulos_TyC As New DsArticulos.Articulos_TyCDataTable
            ' Scratch row variables, reused by every search and creation below. None of them
            ' carries meaning from one line to the next.
            Dim fIva As DsIva.IvaRow
            Dim fFamilias As CapaDatos_Stocks.DsFamilias.FamiliasRow
            Dim fSubFamilias As CapaDatos_Stocks.DsSubFamilias.SubFamiliasRow
            Dim fProveedores As CapaDatos_Stocks.DsProveedores.ProveedoresRow
            Dim fDepartamentos As DsDepartamentos.DepartamentosRow
            Dim fIdArticulos_TyC_Definicion As DsArticulos.Articulos_TyC_DefinicionRow
            Dim fIdArticulos_TyC As DsArticulos.Articulos_TyCRow
            ' One maintenance object per kind of record, each reused for every record of that kind
            ' created in the run. Each creation calls Nuevo, fills the header, calls
            ' RellenaNulosCabecera and then Grabar, in that order.
            Dim fGrabarIva As New TaxCalculator
            Dim fGrabarFamilia As New FamilyLookup
            Dim fGrabarSubFamilia As New SubfamilyLookup
            Dim fGrabarProveedor As New SupplierReader
            Dim fGrabarDepartamento As New DepartmentLookup(False, False)
            ' idNuevoIva and idOldIva are two tax-code counters: the first is advanced for new
            ' purchase rates and the second for new sale rates. idFamilia receives column 3 of
            ' each header.
            Dim idFamilia, idNuevoIva, idOldIva As Decimal
            Dim idIvaCompra, idIvaVenta As Decimal
            Dim idSubFamilia As Decimal
            Dim idDepartamento As Decimal
            Dim idProveedor As Decimal
            ' Holds column 38 after trimming. It is checked against lTemporadas for variant
            ' headers only.
            Dim idArticuloTyC As String
            Dim idArticulo As Decimal
            ' True when the header's code was in lTodos when the import began. lTodos gains no
            ' rows during the run, so an article created by an earlier header of the same file
            ' still counts as new here.
            Dim Articulo As Boolean
            ' Holds column 5 after FUdsAlmacen. It is written to the article, and to the first row
            ' of Lin(3), only when column 25 is S.
            Dim UPC As Decimal
            Dim IVAC, IVAV As Decimal
            Dim PVP1, PVP2, PVP3, PVP4, PVP5 As Decimal
            ' Copied to Aplicar_Precio_PorTyc on the article. It is True only for a variant header
            ' whose column 41 is S.
            Dim AplicarPVP As Boolean
            Dim EsArticuloTyC As Boolean
            ' Holds the same count as column 40, 0 to 3, as a number, so the definition and L-line
            ' code can test it with >= and =. It keeps its value through the L lines of its
            ' header.
            Dim NumDefTyC As Decimal
            ' id1 to id3 are the next IdLinea per dimension, and PosicionVisual1 to 3 the next
            ' display positions. All six are recomputed for every header from the rows already in
            ' Lin(7).
            Dim id1, id2, id3 As Decimal
            Dim PosicionVisual1, PosicionVisual2, PosicionVisual3 As Decimal
            ' True while the current header stands refused. It starts False, so L and S lines that
            ' come before any header are not blocked by it.
            Dim ErrorEnCabeceraxx As Boolean = False
            ' filtro and sort hold DataTable.Select expressions and are rebuilt before every
            ' search that uses them.
            Dim filtro As String
            Dim sort As String
            ' Holds the header codes listed by the first pass, with index 0 unused.
            ' ArticulosTemporada runs parallel to it, with one flag per code.
            Dim ArticulosDefinicion() As String
            Dim ArticulosTemporada() As Boolean
            Dim i As Integer
            Dim Texto As String
            Dim LineasArchivo() As String
            Dim Datos() As String
            Dim Datos1() As String
            Dim reg As Integer
            Dim p_intPos As Integer
            ' Holds the validation errors of the current header. An S line saves only while it is
            ' empty.
            Dim AuxTextoError As String = ""
            ' Once True, it stays True for the rest of the method, and every later header in the
            ' second pass gets through the gate, listed or not.
            Dim ForzarError As Boolean = False
            ' SwAutoincriIva tells whether the purchase rate was found in lIva, and SwAutoincriFam
            ' whether the sale rate was found. Both are reset before their searches on every
            ' header.
            Dim SwAutoincriIva As Boolean = False
            Dim SwAutoincriFam As Boolean = False
            ' Set again on every line of the second pass. For a header it takes the stored flag of
            ' a listed code; for any other line type it is True.
            Dim TieneDefinicionTyC As Boolean
            ' Counter for CodigoAlternativoBDP. It is set from the table for each header that
            ' reaches its save preparation, and each accepted L line takes its value and advances
            ' it.
            Dim ContCodigoAlternativoBDP As Integer = 0

            'Obtenemos el último código del impuesto para que, si hay que crear nuevos, vayan por orden y correctos.
            zzazTideArticulos.Fill(lTodos, "Codigo", "Articulos", "", "Codigo", True, True, "")

            ' Both tax counters start at the last code in lIva. It is filled sorted by Codigo, so
            ' its last row holds the highest code. With no rows both start at 0 and the first new
            ' code is 1. Example: codes 1, 2 and 5 give 5, and the next new code is 6.
            zzazTideIva.Fill(lIva, "Codigo,Iva", "Iva", "", "Codigo", True, True, "") : If lIva.Rows.Count > 0 Then idNuevoIva = CDec(lIva.Rows(lIva.Count - 1)("Codigo")) : idOldIva = idNuevoIva Else idNuevoIva = 0 : idOldIva = 0
            ' Only Codigo is filled for families, subfamilies, suppliers, departments and
            ' Temporadas, because these tables serve only existence checks. Rows added later in
            ' the run also carry only Codigo.
            zzazTideFamilias.Fill(lFamilias, "Codigo", "Familias", "", "Codigo", True, True, "")
            zzazTideSubFamilias.Fill(lSubFamilias, "Codigo", "SubFamilias", "", "Codigo", True, True, "")
            zzazTideProveedores.Fill(lProveedores, "Codigo", "Proveedores", "", "Codigo", True, True, "")
            zzazTideDepartamentos.Fill(lDepartamentos, "Codigo", "Departamentos", "", "Codigo", True, True, "")
            ' Temporadas is searched with the trimmed column 38 of variant headers.
            zzazTideTemporadas.Fill(lTemporadas, "Codigo", "Temporadas", "", "Codigo", True, True, "")
            ' Index 0 of both arrays is a placeholder created here. Real header codes start at
            ' index 1, and both arrays always grow together.
            ReDim ArticulosDefinicion(0)
            ' Both arrays are reset once here and only grow after this, in the first pass.
            ReDim ArticulosTemporada(0)
            ' Reading happens only after every table has been filled, so the table loads run even
            ' for a file that then fails to read.
            Try
                ' The file is read with Windows code page 1252. If reading fails, the failure is
                ' logged and nothing is imported.
                Texto = zClsAplicacion.FileSystemVB6.ReadAllTextVB6(ArchivoArticulos, 1252)
            Catch ex As Exception
                ' The message text comes from Traduc(14625), formatted with the file path.
                If qUIER Then EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14625), ArchivoArticulos))
                ' Only table loads have happened so far, so leaving here writes nothing to the
                ' database.
                Exit Sub
            End Try
            ' Trailing CR and LF characters are removed first, so the split does not end in empty
            ' lines. Only CRLF pairs separate lines.
            Texto = Texto.TrimEnd(Chr(13), Chr(10))
            ' Split on the CRLF pair only. A file with bare LF endings becomes one long line, and
            ' bare CR characters stay inside the text.
            LineasArchivo = Split(Texto, vbCrLf)

            'ValidateHeader devuelve el error que dara en la importacion
            tError = ValidateHeader(Texto)
            ' Both file-level checks run on the whole trimmed text before any line is processed.
            ' The first one that fails stops the import with its message and nothing saved.
            If tError <> "" Then
                If qUIER Then
                    ' The message returned by the check is written as it is, with no line number
                    ' added.
                    EventLogger.WriteRapportLine(String.Format(tError))
                End If
                Exit Sub
            End If
            ' Runs only after the header check passes, with the same separator used to split the
            ' lines.
            tError = ValidateLineFormat(Texto, CaracterSeparador)
            If tError <> "" Then
                If qUIER Then
                    EventLogger.WriteRapportLine(String.Format(tError))
                End If
                Exit Sub
            End If
            ' First pass; it only collects header codes. A header is listed when column 37 is S or
            ' N, the article is new or column 37 is S, and the line has at least 48 fields.
            For reg = 0 To LineasArchivo.GetUpperBound(0)
                ' Runs once per line in both passes, so the form keeps painting through long
                ' files.
                System.Windows.Forms.Application.DoEvents()
                ' Surrounding spaces are trimmed, so a blank or space-only line is skipped in both
                ' passes. The trim also removes spaces before the first field and after the last
                ' one, but not around the fields in between.
                Texto = (LineasArchivo(reg)).Trim
                If Texto <> "" Then
                    ' Fields are indexed from 0, so Datos(0) is the line type and Datos(37) is the
                    ' 38th field.
                    Datos = Split(Texto, CaracterSeparador)
                    ' Only C lines matter in the first pass; L and S lines wait for the second.
                    If Datos(0) = "C" Then
                        ' Column 37 decides whether an existing article may be overwritten: S
                        ' allows it and N keeps the article as stored. Any other value drops the
                        ' header here, and the second pass refuses it again.
                        If Datos(37) <> "S" AndAlso Datos(37) <> "N" Then
                            ' Reported with Traduc(14626), the line number and the full text of
                            ' the line.
                            If qUIER Then
                                EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14626), reg + 1, LineasArchivo(reg)))
                            End If
                        Else

                            ' Column 1 is converted to Decimal for the catalogue lookup. The
                            ' length and digit checks on this column come only in the second pass.
                            idArticulo = Datos(1)
                            ' FindByCodigo returns Nothing when the code is not in the catalogue,
                            ' which marks the header as one for a new article.
                            If Not lTodos.FindByCodigo(idArticulo) Is Nothing Then
                                Articulo = True
                            Else
                                Articulo = False
                                ' A new code that is already in the list means the same header
                                ' appears more than once in the file. This sets ForzarError.
                                For p_intPos = 0 To ArticulosDefinicion.GetUpperBound(0)
                                    ' The comparison is on text. The listed codes are stored from
                                    ' the Decimal idArticulo, so a code written with leading
                                    ' zeros, such as 0012, does not match a stored 12.
                                    If Datos(1) = ArticulosDefinicion(p_intPos) Then
                                        ForzarError = True
                                        Exit For
                                    End If
                                Next
                            End If
                            ' An existing article with N in column 37 is not listed. Its header is
                            ' skipped in the second pass unless ForzarError is already set.
                            If Articulo = True And Datos(37) = "N" Then
                                ' Reported with the same Traduc(14626) as a bad column 37.
                                If qUIER Then
                                    EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14626), reg + 1, LineasArchivo(reg)))
                                End If
                            Else

                                ' A header needs indices 0 to 47, that is, 48 fields. A shorter
                                ' header is logged and not listed.
                                If Datos.GetUpperBound(0) < 47 Then
                                    ' Reported with Traduc(14627). Such a header can still reach
                                    ' the second pass through ForzarError, where its fields are
                                    ' checked one by one.
                                    If qUIER Then EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14627), reg + 1, LineasArchivo(reg)))
                                Else
                                    ' ArticulosTemporada is True only for codes that were not yet
                                    ' in the catalogue when the file was read.
                                    i = ArticulosDefinicion.GetUpperBound(0) + 1
                                    ' Both arrays grow by one together, so a code and its flag
                                    ' always share an index. Example: after two listed headers,
                                    ' both arrays span 0 to 2.
                                    ReDim Preserve ArticulosDefinicion(i), ArticulosTemporada(i)
                                    ' ArticulosDefinicion receives the Decimal code as text, which
                                    ' is the form the comparisons in both passes work on.
                                    ArticulosDefinicion(i) = idArticulo : ArticulosTemporada(i) = Not Articulo
                                End If
                            End If
                        End If
                    End If
                End If
            Next


            ' Second pass. It validates each header, creates missing tax rates and lookup records,
            ' loads or creates the article, adds its variant definitions, applies its L lines and
            ' saves on S.
            For reg = 0 To LineasArchivo.GetUpperBound(0)
                ' Also runs once per line in this pass, which creates records and can run long.
                System.Windows.Forms.Application.DoEvents()
                Texto = (LineasArchivo(reg)).Trim
                If Texto <> "" Then
                    ' Split again from LineasArchivo, so the cuts made below act on this copy of
                    ' the fields. The report messages quote LineasArchivo, which keeps the line as
                    ' read.
                    Datos = Split(Texto, CaracterSeparador)
                    ' ForzarError is only ever set to True in this method, never back to False.
                    ' Once any header code matches the list, every later C line passes the gate
                    ' below, whether or not its own code was listed.
                    TieneDefinicionTyC = False
                    ' Only a header looks itself up in the list built by the first pass.
                    If Datos(0) = "C" Then
                        ' For a listed code, TieneDefinicionTyC takes the stored flag: True for a
                        ' new article and False for an existing one.
                        For i = 0 To ArticulosDefinicion.GetUpperBound(0)
                            ' Uses the same text comparison as the first pass, so a code matches
                            ' here exactly when the same text was listed there.
                            If Datos(1) = ArticulosDefinicion(i) Then
                                ' Finding a listed code is enough to set ForzarError, which opens
                                ' the gate for this header and every header after it.
                                ForzarError = True
                                ' For an existing article this is False, but the gate still opens,
                                ' because ForzarError has just been set.
                                TieneDefinicionTyC = ArticulosTemporada(i)
                                Exit For
                            End If
                        Next
                    Else
                        ' L and S lines always pass the gate below. Whether they act depends on
                        ' ErrorEnCabeceraxx left by their header.
                        TieneDefinicionTyC = True
                    End If

                    'Esta línea verifica que sea un nuevo artículo Ó (Actualiza grupos de líneas Ó ArtículoSobreescribir=OK)

                    If ForzarError = True OrElse TieneDefinicionTyC = True Then
                        ' From here on, a header either fails, setting ErrorEnCabeceraxx before
                        ' Continue For, or loads its article into fGrabar for the L and S lines
                        ' that follow.
                        If Datos(0) = "C" Then
                            ' ErrorEnCabeceraxx is reset only by a new C line. Once a header is
                            ' refused, its following L and S lines are skipped until the next
                            ' header, so a refused header is never saved.
                            ErrorEnCabeceraxx = False
                            ' Reset for every header, and set again only when column 41 is S.
                            AplicarPVP = False
                            'Verificaciones previas para comprobar que todos los datos son correctos
                            'Comprobamos nulidad
                            If Datos(1).Length < 1 OrElse Datos(1).Length > 13 Then
                                ' An empty code or one longer than 13 characters is reported with
                                ' Traduc(14628).
                                If qUIER Then
                                    EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14628), reg + 1, LineasArchivo(reg)))
                                End If
                                ' Every refusal below sets this flag before Continue For. Continue
                                ' For leaves the line at once, so no later check, lookup or
                                ' creation runs for it.
                                ErrorEnCabeceraxx = True
                                Continue For
                                'Comprobamos aleatoridad
                            ElseIf Not zRutinas.IsNumericoPuro(Datos(1)) Then
                                ' Reported when IsNumericoPuro returns False for column 1.
                                If qUIER Then
                                    EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14629), reg + 1, LineasArchivo(reg)))
                                End If
                                ErrorEnCabeceraxx = True
                                Continue For
                            Else
                                ' idArticulo keeps this header's code. The L lines use it for the
                                ' Articulo column of each variant, and the S line shows it when a
                                ' save fails.
                                idArticulo = Datos(1)
                                ' Each header tells again, as the first pass did, whether its
                                ' article was already in the catalogue.
                                Articulo = lTodos.FindByCodigo(idArticulo) IsNot Nothing
                            End If

                            ' Over-long text fields are cut and logged, not refused. The limits
                            ' are: column 2 at 40, column 18 at 10, columns 19 and 20 at 40,
                            ' columns 21 to 23 at 7, columns 31 to 36 at 30, and column 39 at 30.
                            If Datos(2).Length > 40 Then
                                ' Column 2 also feeds Descripcion_Cocina further down, so both
                                ' fields receive the cut text.
                                Datos(2) = Datos(2).Substring(0, 40)
                                If qUIER Then EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14630), reg + 1, LineasArchivo(reg)))
                            End If
                            'Comprobamos que es un decimal correcto.
                            If Not zDecimales.TryParseRenverel(Datos(3), idFamilia) Then
                                ' Each numeric column goes through TryParseRenverel, and a False
                                ' result refuses the header.
                                If qUIER Then
                                    EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14631), reg + 1, LineasArchivo(reg)))
                                End If
                                ErrorEnCabeceraxx = True
                                Continue For
                            ElseIf idFamilia <> Int(idFamilia) Then
                                If qUIER Then
                                    EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14632), reg + 1, LineasArchivo(reg)))
                                End If
                                ErrorEnCabeceraxx = True
                                Continue For
                            ElseIf idFamilia < 0 Or idFamilia > 999 Then
                                If qUIER Then EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(7615), reg + 1, LineasArchivo(reg)))
                                ErrorEnCabeceraxx = True
                                Continue For
                            End If
                            ' Column 4 goes through the same three checks as the family: parse,
                            ' whole number, and 0 to 999.
                            If Not zDecimales.TryParseRenverel(Datos(4), idSubFamilia) Then
                                If qUIER Then
                                    EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14633), reg + 1, LineasArchivo(reg)))
                                End If
                                ErrorEnCabeceraxx = True
                                Continue For
                            ElseIf idSubFamilia <> Int(idSubFamilia) Then
                                If qUIER Then
                                    EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14634), reg + 1, LineasArchivo(reg)))
                                End If
                                ErrorEnCabeceraxx = True
                                Continue For
                            ElseIf idSubFamilia < 0 Or idSubFamilia > 999 Then
                                If qUIER Then EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14635), reg + 1, LineasArchivo(reg)))
                                ErrorEnCabeceraxx = True
                                Continue For
                            End If
                            ' Any value that parses is accepted for the UPC; there is no range
                            ' check.
                            If Not zDecimales.TryParseRenverel(Datos(5), UPC) Then
                                If qUIER Then
                                    EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14636), reg + 1, LineasArchivo(reg)))
                                End If
                                ErrorEnCabeceraxx = True
                                Continue For
                            Else
                                ' FUdsAlmacen is applied only after a successful parse, and its
                                ' result is what is later written to the article.
                                UPC = FUdsAlmacen(UPC)
                            End If
                            ' Tax percentages must lie in 0 to 100. They are rounded to two
                            ' decimals with halves away from zero, so 21.005 becomes 21.01. The
                            ' rounded value is then matched exactly against the stored rates.
                            If Not zDecimales.TryParseRenverel(Datos(6), IVAC) Then
                                ' The message includes the short tax name from
                                ' AppState.GeneralParams.
                                If qUIER Then
                                    EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14637), reg + 1, LineasArchivo(reg), AppState.GeneralParams.Nombre_Impuesto_Corto))
                                End If
                                ErrorEnCabeceraxx = True
                                Continue For
                            ElseIf IVAC < 0 Or IVAC > 100 Then
                                If qUIER Then EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14638), reg + 1, LineasArchivo(reg), AppState.GeneralParams.Nombre_Impuesto_Corto))
                                ErrorEnCabeceraxx = True
                                Continue For
                            Else
                                ' Rounding comes after the 0 to 100 check. Example: 100 passes and
                                ' stays 100.
                                IVAC = RoundRenverel(IVAC, 2, MidpointRounding.AwayFromZero)
                            End If
                            ' S/N flags are compared exactly and case-sensitively, so a lowercase
                            ' s or n is refused.
                            If Datos(7) <> "S" And Datos(7) <> "N" Then
                                ' Column 7 becomes Es_Inventariable further down. Checking it now
                                ' refuses a bad header before any record is created for it.
                                If qUIER Then
                                    EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14639), reg + 1, LineasArchivo(reg)))
                                End If
                                ErrorEnCabeceraxx = True
                                Continue For
                            End If
                            ' The department is column 8, with the same three checks as family and
                            ' subfamily.
                            If Not zDecimales.TryParseRenverel(Datos(8), idDepartamento) Then
                                If qUIER Then
                                    EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14640), reg + 1, LineasArchivo(reg)))
                                End If
                                ErrorEnCabeceraxx = True
                                Continue For
                            ElseIf idDepartamento <> Int(idDepartamento) Then
                                If qUIER Then
                                    EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14641), reg + 1, LineasArchivo(reg)))
                                End If
                                ErrorEnCabeceraxx = True
                                Continue For
                            ElseIf idDepartamento < 0 Or idDepartamento > 999 Then
                                If qUIER Then EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14642), reg + 1, LineasArchivo(reg)))
                                ErrorEnCabeceraxx = True
                                Continue For
                            End If
                            ' The prices in columns 9 to 13 are only parsed. Negative or very
                            ' large values pass.
                            If Not zDecimales.TryParseRenverel(Datos(9), PVP1) Then
                                If qUIER Then
                                    EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14643), reg + 1, LineasArchivo(reg)))
                                End If
                                ErrorEnCabeceraxx = True
                                Continue For
                            End If
                            If Not zDecimales.TryParseRenverel(Datos(10), PVP2) Then
                                If qUIER Then
                                    EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14644), reg + 1, LineasArchivo(reg)))
                                End If
                                ErrorEnCabeceraxx = True
                                Continue For
                            End If
                            If Not zDecimales.TryParseRenverel(Datos(11), PVP3) Then
                                If qUIER Then
                                    EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14645), reg + 1, LineasArchivo(reg)))
                                End If
                                ErrorEnCabeceraxx = True
                                Continue For
                            End If
                            If Not zDecimales.TryParseRenverel(Datos(12), PVP4) Then
                                If qUIER Then
                                    EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14646), reg + 1, LineasArchivo(reg)))
                                End If
                                ErrorEnCabeceraxx = True
                                Continue For
                            End If
                            If Not zDecimales.TryParseRenverel(Datos(13), PVP5) Then
                                If qUIER Then
                                    EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14647), reg + 1, LineasArchivo(reg)))
                                End If
                                ErrorEnCabeceraxx = True
                                Continue For
                            Else
                                ' FPrecio is applied only after all five prices have parsed. A bad
                                ' fifth price refuses the line with none of them formatted.
                                PVP1 = FPrecio(PVP1) : PVP2 = FPrecio(PVP2) : PVP3 = FPrecio(PVP3) : PVP4 = FPrecio(PVP4) : PVP5 = FPrecio(PVP5)
                            End If
                            ' The sale rate in column 14 gets the same range check and rounding as
                            ' the purchase rate in column 6.
                            If Not zDecimales.TryParseRenverel(Datos(14), IVAV) Then
                                If qUIER Then
                                    EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14648), reg + 1, LineasArchivo(reg), AppState.GeneralParams.Nombre_Impuesto_Corto))
                                End If
                                ErrorEnCabeceraxx = True
                                Continue For
                            ElseIf IVAV < 0 Or IVAV > 100 Then
                                If qUIER Then EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14649), reg + 1, LineasArchivo(reg), AppState.GeneralParams.Nombre_Impuesto_Corto))
                                ErrorEnCabeceraxx = True
                                Continue For
                            Else
                                IVAV = RoundRenverel(IVAV, 2, MidpointRounding.AwayFromZero)
                            End If
                            ' Columns 15, 16 and 17 become Es_Peso, Es_Vendible and
                            ' Es_Comisionable. Here they are only checked.
                            If Datos(15) <> "S" And Datos(15) <> "N" Then
                                If qUIER Then
                                    EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14650), reg + 1, LineasArchivo(reg)))
                                End If
                                ErrorEnCabeceraxx = True
                                Continue For
                            End If
                            If Datos(16) <> "S" And Datos(16) <> "N" Then
                                If qUIER Then
                                    EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14651), reg + 1, LineasArchivo(reg)))
                                End If
                                ErrorEnCabeceraxx = True
                                Continue For
                            End If
                            If Datos(17) <> "S" And Datos(17) <> "N" Then
                                If qUIER Then
                                    EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14652), reg + 1, LineasArchivo(reg)))
                                End If
                                ErrorEnCabeceraxx = True
                                Continue For
                            End If
                            ' Columns 18 to 23 become the short, ticket and display descriptions
                            ' and the three graphic lines of the article.
                            If Datos(18).Length > 10 Then
                                Datos(18) = Datos(18).Substring(0, 10)
                                If qUIER Then EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14653), reg + 1, LineasArchivo(reg)))
                            End If
                            If Datos(19).Length > 40 Then
                                Datos(19) = Datos(19).Substring(0, 40)
                                If qUIER Then EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14654), reg + 1, LineasArchivo(reg)))
                            End If
                            If Datos(20).Length > 40 Then
                                Datos(20) = Datos(20).Substring(0, 40)
                                If qUIER Then EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14655), reg + 1, LineasArchivo(reg)))
                            End If
                            If Datos(21).Length > 7 Then
                                Datos(21) = Datos(21).Substring(0, 7)
                                If qUIER Then EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14656), reg + 1, LineasArchivo(reg)))
                            End If
                            If Datos(22).Length > 7 Then
                                Datos(22) = Datos(22).Substring(0, 7)
                                If qUIER Then EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14657), reg + 1, LineasArchivo(reg)))
                            End If
                            If Datos(23).Length > 7 Then
                                Datos(23) = Datos(23).Substring(0, 7)
                                If qUIER Then EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14658), reg + 1, LineasArchivo(reg)))
                            End If
                            ' The supplier must be a whole number from 0 to 999999999. A value of
                            ' 0 means no supplier and skips the supplier lookup below.
                            If Not zDecimales.TryParseRenverel(Datos(24), idProveedor) Then
                                ' Reported with Traduc(14659) when column 24 does not parse.
                                If qUIER Then
                                    EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14659), reg + 1, LineasArchivo(reg)))
                                End If
                                ErrorEnCabeceraxx = True
                                Continue For
                            ElseIf idProveedor <> Int(idProveedor) Then
                                If qUIER Then
                                    EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14660), reg + 1, LineasArchivo(reg)))
                                End If
                                ErrorEnCabeceraxx = True
                                Continue For
                            ElseIf idProveedor < 0 Or idProveedor > 999999999 Then
                                If qUIER Then
                                    EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14661), reg + 1, LineasArchivo(reg)))
                                End If
                                ErrorEnCabeceraxx = True
                                Continue For
                            End If

                            ' Columns 25 to 30 choose whether the UPC and each of the five prices
                            ' are written. The values themselves come from columns 5 and 9 to 13.
                            If Datos(25) <> "S" And Datos(25) <> "N" Then
                                If qUIER Then
                                    EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14662), reg + 1, LineasArchivo(reg)))
                                End If
                                ErrorEnCabeceraxx = True
                                Continue For
                            End If
                            If Datos(26) <> "S" And Datos(26) <> "N" Then
                                If qUIER Then
                                    EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14663), reg + 1, LineasArchivo(reg)))
                                End If
                                ErrorEnCabeceraxx = True
                                Continue For
                            End If
                            If Datos(27) <> "S" And Datos(27) <> "N" Then
                                If qUIER Then
                                    EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14664), reg + 1, LineasArchivo(reg)))
                                End If
                                ErrorEnCabeceraxx = True
                                Continue For
                            End If
                            If Datos(28) <> "S" And Datos(28) <> "N" Then
                                If qUIER Then
                                    EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14665), reg + 1, LineasArchivo(reg)))
                                End If
                                ErrorEnCabeceraxx = True
                                Continue For
                            End If
                            If Datos(29) <> "S" And Datos(29) <> "N" Then
                                If qUIER Then
                                    EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14666), reg + 1, LineasArchivo(reg)))
                                End If
                                ErrorEnCabeceraxx = True
                                Continue For
                            End If
                            If Datos(30) <> "S" And Datos(30) <> "N" Then
                                If qUIER Then
                                    EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14667), reg + 1, LineasArchivo(reg)))
                                End If
                                ErrorEnCabeceraxx = True
                                Continue For
                            End If
                            ' Columns 31 to 36 become the six label descriptions.
                            If Datos(31).Length > 30 Then
                                Datos(31) = Datos(31).Substring(0, 30)
                                If qUIER Then EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14668), reg + 1, LineasArchivo(reg)))
                            End If
                            If Datos(32).Length > 30 Then
                                Datos(32) = Datos(32).Substring(0, 30)
                                If qUIER Then EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14669), reg + 1, LineasArchivo(reg)))
                            End If
                            If Datos(33).Length > 30 Then
                                Datos(33) = Datos(33).Substring(0, 30)
                                If qUIER Then EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14670), reg + 1, LineasArchivo(reg)))
                            End If
                            If Datos(34).Length > 30 Then
                                Datos(34) = Datos(34).Substring(0, 30)
                                If qUIER Then EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14671), reg + 1, LineasArchivo(reg)))
                            End If
                            If Datos(35).Length > 30 Then
                                Datos(35) = Datos(35).Substring(0, 30)
                                If qUIER Then EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14672), reg + 1, LineasArchivo(reg)))
                            End If
                            If Datos(36).Length > 30 Then
                                Datos(36) = Datos(36).Substring(0, 30)
                                If qUIER Then EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14673), reg + 1, LineasArchivo(reg)))
                            End If
                            ' Checked again because a header can reach this pass through
                            ' ForzarError even after the first pass dropped it for this very
                            ' column.
                            If Datos(37) <> "S" And Datos(37) <> "N" Then
                                If qUIER Then
                                    EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14674), reg + 1, LineasArchivo(reg)))
                                End If
                                ErrorEnCabeceraxx = True
                                Continue For
                            End If
                            ' Column 38 is trimmed and must be 10 characters or fewer. Unlike the
                            ' text columns it is refused rather than cut, because it is later
                            ' looked up in Temporadas.
                            idArticuloTyC = Datos(38).Trim
                            ' The length is measured after trimming, so spaces around the code do
                            ' not count toward the 10.
                            If idArticuloTyC.Length > 10 Then
                                If qUIER Then
                                    EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14675), reg + 1, LineasArchivo(reg)))
                                End If
                                ErrorEnCabeceraxx = True
                                Continue For
                            End If

                            ' Column 39 becomes Modelo.
                            If Datos(39).Length > 30 Then
                                Datos(39) = Datos(39).Substring(0, 30)
                                If qUIER Then EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14676), reg + 1, LineasArchivo(reg)))
                            End If

                            ' Column 40 gives the number of variant dimensions, as the exact
                            ' strings 0 to 3. A value of 0 means a plain article with no variants.
                            ' NumDefTyC holds the same count as a number.
                            If Datos(40) <> "0" And Datos(40) <> "1" And Datos(40) <> "2" And Datos(40) <> "3" Then
                                ' Reported with Traduc(14677). Column 40 is a field between others
                                ' and is not trimmed, so " 2" with a leading space is refused.
                                If qUIER Then
                                    EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14677), reg + 1, LineasArchivo(reg)))
                                End If
                                ErrorEnCabeceraxx = True
                                Continue For
                            Else
                                ' A header with 0 skips every variant check below. Its L lines are
                                ' later reported and skipped.
                                If Datos(40) = "0" Then EsArticuloTyC = False Else EsArticuloTyC = True
                                ' The result of the parse is not tested, because column 40 is
                                ' already one of the four accepted strings here.
                                zDecimales.TryParseRenverel(Datos(40), NumDefTyC)
                                If EsArticuloTyC Then
                                    ' With AllowTyCOverwrite off, a variant header is accepted
                                    ' only for an article that is not yet in the catalogue. With
                                    ' it on, column 37 must be S, for new and existing articles
                                    ' alike. A refused header is logged and its lines are skipped.
                                    If (Not AppConfig.ImportOptions.AllowTyCOverwrite AndAlso Articulo <> False) OrElse (AppConfig.ImportOptions.AllowTyCOverwrite AndAlso Datos(37) = "N") Then
                                        ' The literal message shows only the line number; the line
                                        ' text is passed but has no placeholder.
                                        If qUIER Then EventLogger.WriteRapportLine(String.Format("EN LA FILA {0} DEL ARCHIVO DE ARTÍCULOS DE TALLA Y COLOR, NO ES POSIBLE SOBRESCRIBIR EL ARTÍCULO", reg + 1, LineasArchivo(reg)))
                                        ErrorEnCabeceraxx = True
                                        Continue For
                                    End If
                                End If
                            End If

                            ' The checks in this block run only for variant headers. For a plain
                            ' header, columns 41 to 47 are never read.
                            If EsArticuloTyC Then
                                ' A variant article needs a Temporada code in column 38 and an S
                                ' or N in column 41.
                                If idArticuloTyC = "" Then
                                    ' An empty column 38 is refused only for a variant header; for
                                    ' a plain header the Temporada check further down is skipped
                                    ' as well.
                                    If qUIER Then
                                        EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14678), reg + 1, LineasArchivo(reg)))
                                    End If
                                    ErrorEnCabeceraxx = True
                                    Continue For
                                ElseIf Datos(41) <> "S" And Datos(41) <> "N" Then
                                    If qUIER Then
                                        EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14679), reg + 1, LineasArchivo(reg)))
                                    End If
                                    ErrorEnCabeceraxx = True
                                    Continue For
                                Else
                                    ' AplicarPVP was reset to False at the start of the header, so
                                    ' N leaves it False.
                                    If Datos(41) = "S" Then AplicarPVP = True
                                    ' Dimension names are trimmed before the length and equality
                                    ' checks, so " Talla" and "Talla" count as the same name.
                                    Datos(42) = Datos(42).Trim : Datos(43) = Datos(43).Trim : Datos(44) = Datos(44).Trim
                                    ' Cutting comes before the equality checks below, so two names
                                    ' that share their first 10 characters are refused as
                                    ' duplicates. Example: ColorPrincipal and ColorPrincipio both
                                    ' become ColorPrinc.
                                    If Datos(42).Length > 10 Then
                                        Datos(42) = Datos(42).Substring(0, 10)
                                        If qUIER Then
                                            EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14680), reg + 1, LineasArchivo(reg)))
                                        End If
                                    End If
                                    If Datos(43).Length > 10 Then
                                        Datos(43) = Datos(43).Substring(0, 10)
                                        If qUIER Then
                                            EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14681), reg + 1, LineasArchivo(reg)))
                                        End If
                                    End If
                                    If Datos(44).Length > 10 Then
                                        Datos(44) = Datos(44).Substring(0, 10)
                                        If qUIER Then
                                            EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14682), reg + 1, LineasArchivo(reg)))
                                        End If
                                    End If
                                    ' Exactly the first N names in columns 42 to 44 must be
                                    ' filled, where N is column 40. Example: with 2, columns 42
                                    ' and 43 need a name and column 44 must be blank.
                                    If Datos(40) = "1" And (Datos(42) = "" Or Datos(43) <> "" Or Datos(44) <> "") Then
                                        ' The same Traduc(14683) reports a wrong set of names for
                                        ' 1, 2 and 3 dimensions.
                                        If qUIER Then
                                            EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14683), reg + 1, LineasArchivo(reg)))
                                        End If
                                        ErrorEnCabeceraxx = True
                                        Continue For
                                    ElseIf Datos(40) = "2" And (Datos(42) = "" Or Datos(43) = "" Or Datos(44) <> "") Then
                                        If qUIER Then
                                            EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14683), reg + 1, LineasArchivo(reg)))
                                        End If
                                        ErrorEnCabeceraxx = True
                                        Continue For
                                    ElseIf Datos(40) = "3" And (Datos(42) = "" Or Datos(43) = "" Or Datos(44) = "") Then
                                        If qUIER Then
                                            EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14683), reg + 1, LineasArchivo(reg)))
                                        End If
                                        ErrorEnCabeceraxx = True
                                        Continue For
                                    ElseIf (Datos(42) = Datos(43) And Datos(42) <> "") Or
                                    (Datos(42) = Datos(44) And Datos(42) <> "") Or
                                    (Datos(43) = Datos(44) And Datos(43) <> "") Then
                                        ' Empty names are left out of the comparison, so blank
                                        ' columns 43 and 44 on a one-dimension header do not count
                                        ' as equal.
                                        If qUIER Then
                                            EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14684), reg + 1, LineasArchivo(reg)))
                                        End If
                                        ErrorEnCabeceraxx = True
                                        Continue For
                                    End If

                                    ' Each active dimension needs a value list in columns 45 to
                                    ' 47, with values separated by backslashes, such as S\M\L. An
                                    ' empty column is refused, and a True result from
                                    ' HayValoresRepetidos (an empty or repeated value) also refuses the line.
                                    If Datos(40) = "1" Or Datos(40) = "2" Or Datos(40) = "3" Then
                                        ' The list is split on backslashes only for these checks.
                                        ' The definition step further down splits it again.
                                        Datos1 = Split(Datos(45), "\")
                                        ' Either condition refuses the header; an empty column 45
                                        ' is caught by the second.
                                        If Datos1.GetUpperBound(0) < 0 Or Datos(45) = "" Then
                                            If qUIER Then
                                                EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14685), reg + 1, LineasArchivo(reg)))
                                            End If
                                            ErrorEnCabeceraxx = True
                                            Continue For
                                        ElseIf HayValoresRepetidos(Datos(45), "\") Then
                                            If qUIER Then
                                                EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14686), reg + 1, LineasArchivo(reg)))
                                            End If
                                            ErrorEnCabeceraxx = True
                                            Continue For
                                        End If
                                    End If

                                    ' The second list is required for 2 or 3 dimensions and is not
                                    ' read for 1.
                                    If Datos(40) = "2" Or Datos(40) = "3" Then
                                        Datos1 = Split(Datos(46), "\")
                                        If Datos1.GetUpperBound(0) < 0 Or Datos(46) = "" Then
                                            If qUIER Then
                                                EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14687), reg + 1, LineasArchivo(reg)))
                                            End If
                                            ErrorEnCabeceraxx = True
                                            Continue For
                                        ElseIf HayValoresRepetidos(Datos(46), "\") Then
                                            If qUIER Then
                                                EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14688), reg + 1, LineasArchivo(reg)))
                                            End If
                                            ErrorEnCabeceraxx = True
                                            Continue For
                                        End If
                                    End If

                                    ' The third list is required only for 3 dimensions.
                                    If Datos(40) = "3" Then
                                        Datos1 = Split(Datos(47), "\")
                                        If Datos1.GetUpperBound(0) < 0 Or Datos(47) = "" Then
                                            If qUIER Then
                                                EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14689), reg + 1, LineasArchivo(reg)))
                                            End If
                                            ErrorEnCabeceraxx = True
                                            Continue For
                                        ElseIf HayValoresRepetidos(Datos(47), "\") Then
                                            If qUIER Then
                                                EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14690), reg + 1, LineasArchivo(reg)))
                                            End If
                                            ErrorEnCabeceraxx = True
                                            Continue For
                                        End If
                                    End If
                                End If

                            End If

                            ' An article sold at the till (column 16 S) must have a department
                            ' other than 0.
                            If Datos(16) = "S" AndAlso idDepartamento = Decimal.Zero Then
                                ' This check comes after all the variant checks, so a header with
                                ' several faults is reported for the first one met in this order.
                                If qUIER Then
                                    EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14691), reg + 1, LineasArchivo(reg)))
                                End If
                                ErrorEnCabeceraxx = True
                                Continue For
                            End If

                            ' The purchase rate is matched by percentage against every row in
                            ' lIva, including rows added earlier in this run. Two lines that need
                            ' the same new rate therefore share one code.
                            Dim Filas() As System.Data.DataRow = Nothing
                            ' Select with no filter returns every row of lIva, including rows
                            ' added earlier in this run.
                            Filas = lIva.Select
                            Dim p_intCont1 As Integer
                            ' Reset for every header, so a rate found for one line does not carry
                            ' over to the next.
                            SwAutoincriIva = False
                            For p_intCont1 = 0 To Filas.Length - 1
                                fIva = Filas(p_intCont1)
                                ' The match is exact on the rounded percentage. Example: a file
                                ' value of 21 matches a stored 21.00, but 21.5 does not match 21.
                                If fIva.Iva = IVAC Then
                                    idIvaCompra = fIva.Codigo
                                    SwAutoincriIva = True
                                    Exit For
                                End If
                            Next
                            ' A missing purchase rate is created only when CrearIVACom is set.
                            ' Codes stop at 99, so a line needing a code above that is refused.
                            ' The row joins lIva only after Grabar succeeds.
                            If SwAutoincriIva = False Then
                                If CrearIVACom Then
                                    ' Keeps the purchase counter at or above the sale counter, so
                                    ' a new purchase rate never reuses a code just given to a sale
                                    ' rate. Example: a sale rate has just taken 7, so the next new
                                    ' purchase rate takes 8.
                                    If idOldIva > idNuevoIva Then idNuevoIva = idOldIva
                                    idNuevoIva += 1
                                    ' The counter is not wound back when a code is refused, so
                                    ' once it passes 99 every later line that needs a new rate is
                                    ' refused as well.
                                    If idNuevoIva > 99 Then
                                        If qUIER Then
                                            EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14692), reg + 1, LineasArchivo(reg), AppState.GeneralParams.Nombre_Impuesto_Corto))
                                        End If
                                        ErrorEnCabeceraxx = True
                                        Continue For
                                    Else
                                        ' The new record gets the counter value as its code and
                                        ' IVAC as its percentage, following the Nuevo,
                                        ' RellenaNulosCabecera, Grabar sequence.
                                        fGrabarIva.Nuevo(idNuevoIva)
                                        fGrabarIva.Cabecera.Iva = IVAC
                                        fGrabarIva.RellenaNulosCabecera()
                                        If fGrabarIva.Grabar(False, True, True, True) Then
                                            ' The row is added to lIva, so later headers with the
                                            ' same rate find it in the search above and create
                                            ' nothing more.
                                            fIva = lIva.NewIvaRow
                                            fIva.Codigo = idNuevoIva
                                            fIva.Iva = IVAC
                                            lIva.AddIvaRow(fIva)
                                            idIvaCompra = idNuevoIva
                                        Else
                                            If qUIER Then
                                                EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14692), reg + 1, LineasArchivo(reg), AppState.GeneralParams.Nombre_Impuesto_Corto))
                                            End If
                                            ErrorEnCabeceraxx = True
                                            Continue For
                                        End If
                                    End If
                                Else
                                    ' With CrearIVACom off, a rate missing from lIva refuses the
                                    ' header, reported with Traduc(14693).
                                    If qUIER Then
                                        EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14693), reg + 1, LineasArchivo(reg), AppState.GeneralParams.Nombre_Impuesto_Corto))
                                    End If
                                    ErrorEnCabeceraxx = True
                                    Continue For
                                End If
                            End If
                            ' Keeps the sale counter at or above the purchase counter, so a new
                            ' sale rate never takes a code just used for a purchase rate. Example:
                            ' last code 5; a new purchase rate takes 6, this lifts idOldIva to 6,
                            ' and a new sale rate then takes 7.
                            If idNuevoIva > idOldIva Then idOldIva = idNuevoIva

                            ' Searched again after the purchase step, so a rate created for
                            ' purchase on this same header is found here for sale too.
                            Filas = lIva.Select
                            Dim p_intCont2 As Integer
                            ' Reset before the search, as SwAutoincriIva is for the purchase rate.
                            SwAutoincriFam = False
                            For p_intCont2 = 0 To Filas.Length - 1
                                fIva = Filas(p_intCont2)
                                If fIva.Iva = IVAV Then
                                    idIvaVenta = fIva.Codigo
                                    SwAutoincriFam = True
                                    Exit For
                                End If
                            Next
                            ' The same search is made for the sale rate. When the purchase and
                            ' sale rates are both new and equal, the purchase step has already
                            ' added the row, so this search finds it and nothing more is created.
                            If SwAutoincriFam = False Then
                                If CrearIVAVen Then
                                    ' No sync with idNuevoIva is needed here, because the step
                                    ' above has already lifted idOldIva to at least idNuevoIva.
                                    idOldIva += 1
                                    If idOldIva > 99 Then
                                        If qUIER Then
                                            EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14694), reg + 1, LineasArchivo(reg), AppState.GeneralParams.Nombre_Impuesto_Corto))
                                        End If
                                        ErrorEnCabeceraxx = True
                                        Continue For
                                    Else
                                        ' Same creation sequence as for the purchase rate, with
                                        ' the sale counter and IVAV.
                                        fGrabarIva.Nuevo(idOldIva)
                                        fGrabarIva.Cabecera.Iva = IVAV
                                        fGrabarIva.RellenaNulosCabecera()
                                        If fGrabarIva.Grabar(False, True, True, True) Then
                                            fIva = lIva.NewIvaRow
                                            fIva.Codigo = idOldIva
                                            fIva.Iva = IVAV
                                            lIva.AddIvaRow(fIva)
                                            idIvaVenta = idOldIva
                                        Else
                                            If qUIER Then
                                                EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14694), reg + 1, LineasArchivo(reg), AppState.GeneralParams.Nombre_Impuesto_Corto))
                                            End If
                                            ErrorEnCabeceraxx = True
                                            Continue For
                                        End If
                                    End If
                                Else
                                    ' With CrearIVAVen off, a missing sale rate refuses the
                                    ' header, reported with Traduc(14868).
                                    If qUIER Then
                                        EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14868), reg + 1, LineasArchivo(reg), AppState.GeneralParams.Nombre_Impuesto_Corto))
                                    End If
                                    ErrorEnCabeceraxx = True
                                    Continue For
                                End If

                            End If

                            ' A missing family is created only when CrearFamilia is set and the
                            ' code is above 0. Code 0 is accepted without a record either way, and
                            ' any other missing code is refused when creation is off. Subfamilies
                            ' and departments follow the same rule.
                            fFamilias = lFamilias.FindByCodigo(idFamilia)
                            ' A family found in lFamilias needs nothing more. Only a missing one
                            ' goes on to creation or refusal.
                            If fFamilias Is Nothing Then
                                If CrearFamilia Then
                                    ' With CrearFamilia on and code 0, nothing is created and the
                                    ' header goes on with family 0.
                                    If idFamilia > 0 Then
                                        fGrabarFamilia.Nuevo(idFamilia)
                                        ' The new family's description is Traduc(7659) formatted
                                        ' with the code.
                                        fGrabarFamilia.Cabecera.Descripcion = String.Format(Traducs.Traducs.Traduc(7659), idFamilia.ToString)
                                        fGrabarFamilia.RellenaNulosCabecera()
                                        If fGrabarFamilia.Grabar(False, True, True, True) Then
                                            fFamilias = lFamilias.NewFamiliasRow
                                            fFamilias.Codigo = idFamilia
                                            lFamilias.AddFamiliasRow(fFamilias)
                                        Else
                                            If qUIER Then EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14696), reg + 1, LineasArchivo(reg)))
                                            ErrorEnCabeceraxx = True
                                            Continue For
                                        End If
                                    End If
                                Else
                                    ' With creation off, only code 0 passes. Any other missing
                                    ' code refuses the header with Traduc(14697).
                                    If idFamilia <> 0 Then
                                        If qUIER Then EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14697), reg + 1, LineasArchivo(reg)))
                                        ErrorEnCabeceraxx = True
                                        Continue For
                                    End If
                                End If
                            End If

                            ' Subfamilies follow the family rules, with descriptions from
                            ' Traduc(7662).
                            fSubFamilias = lSubFamilias.FindByCodigo(idSubFamilia)
                            If fSubFamilias Is Nothing Then
                                If CrearSubFamilia Then
                                    If idSubFamilia > 0 Then
                                        fGrabarSubFamilia.Nuevo(idSubFamilia)
                                        fGrabarSubFamilia.Cabecera.Descripcion = String.Format(Traducs.Traducs.Traduc(7662), idSubFamilia.ToString)
                                        fGrabarSubFamilia.RellenaNulosCabecera()
                                        If fGrabarSubFamilia.Grabar(False, True, True, True) Then
                                            fSubFamilias = lSubFamilias.NewSubFamiliasRow
                                            fSubFamilias.Codigo = idSubFamilia
                                            lSubFamilias.AddSubFamiliasRow(fSubFamilias)
                                        Else
                                            If qUIER Then
                                                EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14698), reg + 1, LineasArchivo(reg)))
                                            End If
                                            ErrorEnCabeceraxx = True
                                            Continue For
                                        End If
                                    End If
                                Else
                                    If idSubFamilia <> 0 Then
                                        If qUIER Then EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14699), reg + 1, LineasArchivo(reg)))
                                        ErrorEnCabeceraxx = True
                                        Continue For
                                    End If
                                End If
                            End If

                            ' Departments follow the same rules. A new one takes its two
                            ' descriptions from Traduc(7594) and Traduc(7595).
                            fDepartamentos = lDepartamentos.FindByCodigo(idDepartamento)
                            If fDepartamentos Is Nothing Then
                                If CrearDepartamento Then
                                    If idDepartamento > 0 Then
                                        fGrabarDepartamento.Nuevo(idDepartamento)
                                        fGrabarDepartamento.CurrentRow.Descripcion = String.Format(Traducs.Traducs.Traduc(7594), idDepartamento.ToString)
                                        fGrabarDepartamento.CurrentRow.Descripcion_Abreviada = String.Format(Traducs.Traducs.Traduc(7595), idDepartamento.ToString)
                                        ' New departments also get Nivel_Impresion and
                                        ' Tipo_Agrupacion_General set to 1.
                                        fGrabarDepartamento.CurrentRow.Nivel_Impresion = Decimal.One
                                        fGrabarDepartamento.CurrentRow.Tipo_Agrupacion_General = Decimal.One
                                        fGrabarDepartamento.RellenaNulosCabecera()
                                        If fGrabarDepartamento.Grabar(False, True, True, True) Then
                                            fDepartamentos = lDepartamentos.NewDepartamentosRow
                                            fDepartamentos.Codigo = idDepartamento
                                            lDepartamentos.AddDepartamentosRow(fDepartamentos)
                                        Else
                                            If qUIER Then
                                                EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14700), reg + 1, LineasArchivo(reg)))
                                            End If
                                            ErrorEnCabeceraxx = True
                                            Continue For
                                        End If
                                    End If
                                Else
                                    If idDepartamento <> 0 Then
                                        If qUIER Then EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14701), reg + 1, LineasArchivo(reg)))
                                        ErrorEnCabeceraxx = True
                                        Continue For
                                    End If
                                End If
                            End If

                            ' Supplier 0 needs no record. A missing non-zero supplier is created
                            ' with Forma_Pago 1 when CrearProveedor is set; otherwise the line is
                            ' refused.
                            fProveedores = lProveedores.FindByCodigo(idProveedor)
                            ' Code 0 skips this whole block, even when lProveedores has no row
                            ' with code 0.
                            If fProveedores Is Nothing And idProveedor > Decimal.Zero Then
                                ' The new supplier's name is Traduc(7666) formatted with the code.
                                If CrearProveedor Then
                                    fGrabarProveedor.Nuevo(idProveedor)
                                    fGrabarProveedor.Cabecera.Nombre = String.Format(Traducs.Traducs.Traduc(7666), idProveedor.ToString)
                                    fGrabarProveedor.Cabecera.Forma_Pago = Decimal.One
                                    fGrabarProveedor.RellenaNulosCabecera()
                                    If fGrabarProveedor.Grabar(False, True, True, True) Then
                                        fProveedores = lProveedores.NewProveedoresRow
                                        fProveedores.Codigo = idProveedor
                                        lProveedores.AddProveedoresRow(fProveedores)
                                    Else
                                        If qUIER Then EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14702), reg + 1, LineasArchivo(reg)))
                                        ErrorEnCabeceraxx = True
                                        Continue For

                                    End If
                                Else
                                    If qUIER Then
                                        EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14703), reg + 1, LineasArchivo(reg)))
                                    End If
                                    ErrorEnCabeceraxx = True
                                    Continue For

                                End If
                            End If

                            ' The Temporada code is checked only for variant articles; a plain
                            ' article may carry any value in column 38.
                            If EsArticuloTyC AndAlso lTemporadas.FindByCodigo(idArticuloTyC) Is Nothing Then
                                ' A variant header whose Temporada is missing from lTemporadas is
                                ' refused. Nothing in this method creates Temporadas.
                                If qUIER Then EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14704), reg + 1, LineasArchivo(reg)))
                                ErrorEnCabeceraxx = True
                                Continue For
                            End If

                            ' Cleared for every header that reaches this point. An S line saves
                            ' only while it is empty, so validation errors found on the header
                            ' also block the save.
                            AuxTextoError = ""

                            ' A new article starts from Nuevo. An existing one is read with Leer
                            ' and reaches this point only when column 37 is S.
                            If Not Articulo Or (Articulo And Datos(37) = "S") Then
                                ' The branch is chosen by Articulo, as recomputed for this header
                                ' from lTodos.
                                If Articulo = False Then
                                    ' Nuevo takes the code as the text of column 1, not as the
                                    ' Decimal idArticulo.
                                    fGrabar.Nuevo(Datos(1))
                                Else
                                    ' Leer loads the stored article into fGrabar. The fields set
                                    ' below overwrite what it read, and fields not set keep their
                                    ' read values.
                                    fGrabar.Leer(Datos(1))
                                End If

                                ' Every field set from here on is written for new and existing
                                ' articles alike, unless a test below says otherwise.
                                fGrabar.Article.Descripcion = Datos(2)
                                fGrabar.Article.CodFamilia = idFamilia
                                fGrabar.Article.CodSubfamilia = idSubFamilia
                                ' Uds_Escandalladas is set to 0 for every imported article, new or
                                ' existing.
                                fGrabar.Article.Uds_Escandalladas = Decimal.Zero
                                ' idIvaCompra and idIvaVenta always belong to this header here,
                                ' since any failure in the rate search or creation skipped the
                                ' line.
                                fGrabar.Article.Cod_IVA_Compra = idIvaCompra

                                If Datos(7) = "S" Then fGrabar.Article.Es_Inventariable = True Else fGrabar.Article.Es_Inventariable = False
                                ' A department of 0 can reach this point only when column 16 is N,
                                ' because of the till check above.
                                fGrabar.Article.Cod_Depto_Venta = idDepartamento
                                ' For a new article, the UPC and any price whose flag in columns
                                ' 25 to 30 is N are set to 0. For an existing article, those
                                ' fields keep the values read by Leer.
                                If Articulo = False Then
                                    ' Column 5 becomes the UPC only with S in column 25; otherwise
                                    ' a new article gets 0.
                                    If Datos(25) = "S" Then fGrabar.Article.UPC = UPC Else fGrabar.Article.UPC = Decimal.Zero
                                    If Datos(26) = "S" Then fGrabar.Article.PVP1 = PVP1 Else fGrabar.Article.PVP1 = Decimal.Zero
                                    If Datos(27) = "S" Then fGrabar.Article.PVP2 = PVP2 Else fGrabar.Article.PVP2 = Decimal.Zero
                                    If Datos(28) = "S" Then fGrabar.Article.PVP3 = PVP3 Else fGrabar.Article.PVP3 = Decimal.Zero
                                    If Datos(29) = "S" Then fGrabar.Article.PVP4 = PVP4 Else fGrabar.Article.PVP4 = Decimal.Zero
                                    If Datos(30) = "S" Then fGrabar.Article.PVP5 = PVP5 Else fGrabar.Article.PVP5 = Decimal.Zero
                                Else
                                    ' With N, the value read by Leer is kept. Setting a stored
                                    ' price to 0 from the file takes S and a value of 0.
                                    If Datos(25) = "S" Then fGrabar.Article.UPC = UPC
                                    If Datos(26) = "S" Then fGrabar.Article.PVP1 = PVP1
                                    If Datos(27) = "S" Then fGrabar.Article.PVP2 = PVP2
                                    If Datos(28) = "S" Then fGrabar.Article.PVP3 = PVP3
                                    If Datos(29) = "S" Then fGrabar.Article.PVP4 = PVP4
                                    If Datos(30) = "S" Then fGrabar.Article.PVP5 = PVP5
                                End If

                                ' Set True for every imported article, whatever column 16 says;
                                ' column 16 sets Es_Vendible separately.
                                fGrabar.Article.Es_Articulo_Vendible_TPV = True
                                ' The sale rate code comes from the search or creation above.
                                fGrabar.Article.Codigo_IVA_Venta = idIvaVenta
                                If Datos(15) = "S" Then fGrabar.Article.Es_Peso = True Else fGrabar.Article.Es_Peso = False
                                If Datos(16) = "S" Then fGrabar.Article.Es_Vendible = True Else fGrabar.Article.Es_Vendible = False
                                If Datos(17) = "S" Then fGrabar.Article.Es_Comisionable = True Else fGrabar.Article.Es_Comisionable = False
                                fGrabar.Article.Descripcion_Abreviada = Datos(18)
                                fGrabar.Article.Descripcion_Ticket = Datos(19)
                                fGrabar.Article.Descripcion_Display = Datos(20)
                                fGrabar.Article.Descripcion_Graf_Lin_1 = Datos(21)
                                fGrabar.Article.Descripcion_Graf_Lin_2 = Datos(22)
                                fGrabar.Article.Descripcion_Graf_Lin_3 = Datos(23)
                                ' Proporcion_Ud_Superior and Tipo_Envase_Unidad are reset on
                                ' existing articles too.
                                fGrabar.Article.Proporcion_Ud_Superior = Decimal.Zero
                                fGrabar.Article.Tipo_Envase_Unidad = ""
                                ' Supplier 0 is written as is when column 24 is 0.
                                fGrabar.Article.Proveedor_Por_Defecto = idProveedor
                                fGrabar.Article.Descrip_Etiqueta_1 = Datos(31)
                                fGrabar.Article.Descrip_Etiqueta_2 = Datos(32)
                                fGrabar.Article.Descrip_Etiqueta_3 = Datos(33)
                                fGrabar.Article.Descrip_Etiqueta_4 = Datos(34)
                                fGrabar.Article.Descrip_Etiqueta_5 = Datos(35)
                                fGrabar.Article.Descrip_Etiqueta_6 = Datos(36)
                                ' The kitchen description copies the main one, after its cut to 40
                                ' characters.
                                fGrabar.Article.Descripcion_Cocina = Datos(2)
                                ' Libre1 to Libre3 are set to False on every import.
                                fGrabar.Article.Libre1 = False
                                fGrabar.Article.Libre2 = False
                                fGrabar.Article.Libre3 = False
                                ' Modelo takes column 39 after its cut to 30 characters.
                                fGrabar.Article.Modelo = Datos(39)

                                ' Temporada, the dimension names and the activation flags are
                                ' written only for a variant article. For a plain existing article
                                ' they stay as read.
                                fGrabar.Article.Articulo_TyC = EsArticuloTyC
                                ' Articulo_TyC has just been set from column 40. An existing
                                ' article imported as plain loses that flag, but its Temporada and
                                ' dimension names are not overwritten.
                                If EsArticuloTyC Then
                                    fGrabar.Article.Temporada = Datos(38)
                                    fGrabar.Article.Nombre_DefinicionTyC_1 = Datos(42)
                                    fGrabar.Article.Nombre_DefinicionTyC_2 = Datos(43)
                                    fGrabar.Article.Nombre_DefinicionTyC_3 = Datos(44)
                                    ' Dimensions are switched on cumulatively: 2 activates the
                                    ' first and second, and 3 activates all three.
                                    Select Case Datos(40)
                                        ' No case sets a flag to False, so a flag already True on
                                        ' the article stays True even when column 40 now asks for
                                        ' fewer dimensions.
                                        Case "1"
                                            fGrabar.Article.Activar_DefinicionTyC_1 = True
                                        Case "2"
                                            fGrabar.Article.Activar_DefinicionTyC_1 = True
                                            fGrabar.Article.Activar_DefinicionTyC_2 = True
                                        Case "3"
                                            fGrabar.Article.Activar_DefinicionTyC_1 = True
                                            fGrabar.Article.Activar_DefinicionTyC_2 = True
                                            fGrabar.Article.Activar_DefinicionTyC_3 = True
                                    End Select
                                End If
                                ' For a plain header AplicarPVP is always False here.
                                fGrabar.Article.Aplicar_Precio_PorTyc = AplicarPVP
                                ' Called after every header field is set and before
                                ' ListaErroresValidacion below.
                                fGrabar.RellenaNulosCabecera()
                                ' The next CodigoAlternativoBDP is read once per header, from the
                                ' highest value in the whole Articulos_TyC table. Each L line then
                                ' takes the next number. Example: the highest stored value is 120,
                                ' so the first variant of this article gets 121 and the second
                                ' 122.
                                filtro = ""
                                ' The descending sort puts the highest CodigoAlternativoBDP first,
                                ' and the empty filter keeps every row.
                                sort = "CodigoAlternativoBDP DESC"
                                ' The whole Articulos_TyC table is reloaded for every header that
                                ' reaches this point, not once for the file.
                                zzazTideIdArticulos_TyC.Fill(lIdArticulos_TyC, "*", "Articulos_TyC", filtro, sort, False, True, "")
                                fIdArticulos_TyC = Nothing
                                ' The loop takes only the first row, the one with the highest
                                ' value, and exits.
                                For Each fIdArticulos_TyC In lIdArticulos_TyC.Select(filtro, sort)
                                    Exit For
                                Next
                                If fIdArticulos_TyC IsNot Nothing Then
                                    ' Example: a highest stored value of 120 gives 121.
                                    ContCodigoAlternativoBDP = fIdArticulos_TyC.CodigoAlternativoBDP + 1
                                Else
                                    ' An empty table starts the numbering at 1.
                                    ContCodigoAlternativoBDP = 1
                                End If
                                ' Validation errors from fGrabar are logged with the article code
                                ' and the line. When the list is empty and column 25 is S, the UPC
                                ' is also copied to the first row of fGrabar.Lin(3).
                                AuxTextoError = fGrabar.ListaErroresValidacion()
                                ' A non-empty list is reported with Traduc(14705), the code, the
                                ' errors and the line.
                                If AuxTextoError.Length > 0 Then
                                    ' The refusal and Continue For sit inside the qUIER test. With
                                    ' reporting off the header is not flagged, so its definitions
                                    ' and L lines are still processed, but the non-empty
                                    ' AuxTextoError still stops its S line from saving.
                                    If qUIER Then
                                        EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14705), reg + 1, Datos(1), AuxTextoError, LineasArchivo(reg)))
                                        ErrorEnCabeceraxx = True
                                        Continue For
                                    End If
                                Else
                                    ' Lin(3) is read as Articulos_CoeficientesRow rows. Only its
                                    ' first row gets the UPC, and only when validation found
                                    ' nothing.
                                    If Datos(25) = "S" Then CType(fGrabar.Lin(3).Rows(0), CapaDatos.DsArticulos.Articulos_CoeficientesRow).UPC = UPC
                                End If
                            End If

                            If EsArticuloTyC Then
                                ' Value definitions are added for a new article, or for any
                                ' article when AllowTyCOverwrite is off.
                                If AppConfig.ImportOptions.AllowTyCOverwrite = False OrElse (AppConfig.ImportOptions.AllowTyCOverwrite = True AndAlso Articulo = False) Then
                                    ' The three blocks below handle dimensions 1, 2 and 3 in turn,
                                    ' and NumDefTyC decides how many of them run.
                                    If NumDefTyC >= 1 Then
                                        ' New values for a dimension continue after the highest
                                        ' IdLinea and Posicion_Visual the article already holds
                                        ' for it, or start at 1. Example: if the article's
                                        ' dimension 1 ends at IdLinea 4, two new values get 5 and
                                        ' 6.
                                        Datos1 = Split(Datos(45), "\")
                                        ' Lin(7) holds the article's definition rows, with NumD
                                        ' naming the dimension; this filter keeps dimension 1
                                        ' only.
                                        filtro = "NumD = 1"
                                        sort = "IdLinea DESC, Posicion_Visual DESC"
                                        fIdArticulos_TyC_Definicion = Nothing
                                        ' With the descending sort the first row holds the highest
                                        ' IdLinea; the loop takes it and exits.
                                        For Each fIdArticulos_TyC_Definicion In fGrabar.Lin(7).Select(filtro, sort)
                                            Exit For
                                        Next
                                        If fIdArticulos_TyC_Definicion IsNot Nothing Then
                                            ' Both counters come from that one top row, so
                                            ' PosicionVisual1 follows the Posicion_Visual of the
                                            ' row with the highest IdLinea, not the highest
                                            ' Posicion_Visual of the dimension.
                                            id1 = fIdArticulos_TyC_Definicion.IdLinea + Decimal.One
                                            PosicionVisual1 = fIdArticulos_TyC_Definicion.Posicion_Visual + 1
                                        Else
                                            ' A new article, or one with no values yet in this
                                            ' dimension, starts both counters at 1.
                                            id1 = 1 : PosicionVisual1 = 1
                                        End If
                                        ' One pass per value in column 45, in file order, so the
                                        ' values take their display positions in that order.
                                        For i = 0 To Datos1.GetUpperBound(0)
                                            ' Quotes are doubled so that a value such as O'Neil
                                            ' stays inside the DataTable.Select string literal.
                                            filtro = "NumD = 1 AND Descripcion = '" & Datos1(i).Replace("'", "''") & "'"
                                            ' The search is exact on the description within
                                            ' dimension 1.
                                            fIdArticulos_TyC_Definicion = Nothing
                                            For Each fIdArticulos_TyC_Definicion In fGrabar.Lin(7).Select(filtro)
                                                Exit For
                                            Next
                                            ' A value already defined for the dimension is logged
                                            ' and not added again, so each value appears once per
                                            ' dimension.
                                            If fIdArticulos_TyC_Definicion IsNot Nothing Then
                                                ' With reporting on, a value already defined refuses
                                                ' the header, so its L and S lines are skipped. With
                                                ' reporting off, the value is just not added again
                                                ' and the import goes on.
                                                If qUIER Then
                                                    EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14706), reg + 1, Datos(1), Datos1(i), LineasArchivo(reg)))
                                                    ErrorEnCabeceraxx = True
                                                End If
                                            Else
                                                ' NewRow builds the row from the schema of Lin(7);
                                                ' it joins the table only at Rows.Add below.
                                                fIdArticulos_TyC_Definicion = fGrabar.Lin(7).NewRow
                                                With fIdArticulos_TyC_Definicion
                                                    ' Codigo takes the text of column 1.
                                                    .Codigo = Datos(1)
                                                    .NumD = Decimal.One
                                                    .IdLinea = id1
                                                    .Posicion_Visual = PosicionVisual1
                                                    .Descripcion = Datos1(i)
                                                End With
                                                ' Added at once, so the L lines of this header find
                                                ' it.
                                                fGrabar.Lin(7).Rows.Add(fIdArticulos_TyC_Definicion)
                                                ' Counters advance only for added values. Example:
                                                ' with S stored at IdLinea 1 and M at 2, the list
                                                ' M\L skips M and gives L IdLinea 3.
                                                id1 += 1 : PosicionVisual1 += 1
                                            End If
                                        Next
                                    End If
                                    ' Dimension 2 repeats the numbering of dimension 1 on its own
                                    ' counters, id2 and PosicionVisual2.
                                    If NumDefTyC >= 2 Then
                                        ' Dimension 2 reads column 46 and writes NumD 2.
                                        Datos1 = Split(Datos(46), "\")
                                        filtro = "NumD = 2"
                                        sort = "IdLinea DESC, Posicion_Visual DESC"
                                        fIdArticulos_TyC_Definicion = Nothing
                                        For Each fIdArticulos_TyC_Definicion In fGrabar.Lin(7).Select(filtro, sort)
                                            Exit For
                                        Next
                                        If fIdArticulos_TyC_Definicion IsNot Nothing Then
                                            ' Same numbering as dimension 1, on id2 and
                                            ' PosicionVisual2.
                                            id2 = fIdArticulos_TyC_Definicion.IdLinea + Decimal.One
                                            PosicionVisual2 = fIdArticulos_TyC_Definicion.Posicion_Visual + 1
                                        Else
                                            id2 = 1 : PosicionVisual2 = 1
                                        End If
                                        For i = 0 To Datos1.GetUpperBound(0)
                                            ' Quotes are doubled here as for dimension 1.
                                            filtro = "NumD = 2 AND Descripcion = '" & Datos1(i).Replace("'", "''") & "'"
                                            fIdArticulos_TyC_Definicion = Nothing
                                            For Each fIdArticulos_TyC_Definicion In fGrabar.Lin(7).Select(filtro)
                                                Exit For
                                            Next
                                            ' Reported with Traduc(14707), with the same
                                            ' reporting-dependent refusal as dimension 1.
                                            If fIdArticulos_TyC_Definicion IsNot Nothing Then
                                                If qUIER Then
                                                    EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14707), reg + 1, Datos(1), Datos1(i), LineasArchivo(reg)))
                                                    ErrorEnCabeceraxx = True
                                                End If
                                            Else
                                                fIdArticulos_TyC_Definicion = fGrabar.Lin(7).NewRow
                                                With fIdArticulos_TyC_Definicion
                                                    .Codigo = Datos(1)
                                                    .NumD = 2
                                                    .IdLinea = id2
                                                    .Posicion_Visual = PosicionVisual2
                                                    .Descripcion = Datos1(i)
                                                End With
                                                fGrabar.Lin(7).Rows.Add(fIdArticulos_TyC_Definicion)
                                                id2 += 1 : PosicionVisual2 += 1
                                            End If
                                        Next
                                    End If
                                    ' Dimension 3 repeats the same numbering on id3 and
                                    ' PosicionVisual3.
                                    If NumDefTyC = 3 Then
                                        ' Dimension 3 reads column 47 and writes NumD 3.
                                        Datos1 = Split(Datos(47), "\")
                                        filtro = "NumD = 3"
                                        sort = "IdLinea DESC, Posicion_Visual DESC"
                                        fIdArticulos_TyC_Definicion = Nothing
                                        For Each fIdArticulos_TyC_Definicion In fGrabar.Lin(7).Select(filtro, sort)
                                            Exit For
                                        Next
                                        If fIdArticulos_TyC_Definicion IsNot Nothing Then
                                            id3 = fIdArticulos_TyC_Definicion.IdLinea + Decimal.One
                                            PosicionVisual3 = fIdArticulos_TyC_Definicion.Posicion_Visual + 1
                                        Else
                                            id3 = 1 : PosicionVisual3 = 1
                                        End If

                                        ' Same loop as dimensions 1 and 2, on id3 and
                                        ' PosicionVisual3.
                                        For i = 0 To Datos1.GetUpperBound(0)
                                            filtro = "NumD = 3 AND Descripcion = '" & Datos1(i).Replace("'", "''") & "'"
                                            fIdArticulos_TyC_Definicion = Nothing
                                            For Each fIdArticulos_TyC_Definicion In fGrabar.Lin(7).Select(filtro)
                                                Exit For
                                            Next
                                            ' Reported with Traduc(14708).
                                            If fIdArticulos_TyC_Definicion IsNot Nothing Then
                                                If qUIER Then
                                                    EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14708), reg + 1, Datos(1), Datos1(i), LineasArchivo(reg)))
                                                    ErrorEnCabeceraxx = True
                                                End If
                                            Else
                                                fIdArticulos_TyC_Definicion = fGrabar.Lin(7).NewRow
                                                With fIdArticulos_TyC_Definicion
                                                    .Codigo = Datos(1)
                                                    .NumD = 3
                                                    .IdLinea = id3
                                                    .Posicion_Visual = PosicionVisual3
                                                    .Descripcion = Datos1(i)
                                                End With
                                                fGrabar.Lin(7).Rows.Add(fIdArticulos_TyC_Definicion)
                                                id3 += 1 : PosicionVisual3 += 1
                                            End If
                                        Next
                                    End If
                                End If
                            End If
                        End If
                        ' An L line adds or updates one variant of the last header. It is ignored
                        ' after a refused header, and logged and skipped when that header is a
                        ' plain article. EsArticuloTyC and NumDefTyC still hold the values from
                        ' that header.
                        If Datos(0) = "L" And ErrorEnCabeceraxx = False Then
                            ' An L line whose header was a plain article, or an L line before any
                            ' header, goes to the Else branch further down.
                            If EsArticuloTyC Then
                                ' With AllowTyCOverwrite on, L lines for an existing article are
                                ' logged and skipped, so its stored variants stay as they are.
                                If AppConfig.ImportOptions.AllowTyCOverwrite Then
                                    ' With AllowTyCOverwrite on, the variants of an existing
                                    ' variant article cannot be changed from the file.
                                    If Articulo Then 'SI es nuevo articulo no pueden crearse la próximas líneas porque no los ha creado.
                                        If qUIER Then EventLogger.WriteRapportLine(String.Format("EN LA LÍNEA {0} DEL FICHERO, EL ARTÍCULO YA EXISTE. NO PUEDEN CREARSE NI MODIFICARSE LÍNEAS >>> {1}", reg + 1, LineasArchivo(reg)))
                                        Continue For
                                    End If
                                End If
                                ' An L line needs at least 16 fields, indices 0 to 15.
                                If Datos.GetUpperBound(0) < 15 Then
                                    ' A short L line is reported with this literal message and
                                    ' skipped; the header and its other lines are not affected.
                                    If qUIER Then EventLogger.WriteRapportLine(String.Format("LA FILA {0} DEL ARCHIVO DE ARTÍCULOS DE TALLA Y COLOR TIENE UN NÚMERO DE CAMPOS INCORRECTO >>> {1}", reg + 1, LineasArchivo(reg)))
                                    Continue For
                                End If
                                ' Def1 to Def3 become the IdLinea values that key the variant row.
                                Dim Def1, Def2, Def3 As Decimal

                                If AppConfig.ImportOptions.AllowTyCOverwrite Then
                                    If Articulo Then
                                        'Cuando modificamos una línea les obligamos a ponerme la definicion que tiene.
                                        'Es decir no le permitimos Crearle nuevas definiciones.
                                        Continue For
                                    End If
                                End If
                                ' Columns 1 to 3 hold the variant's value in each active
                                ' dimension. Each must be 1 to 10 characters and already defined
                                ' for the article, which turns it into that value's IdLinea.
                                ' Unused dimensions stay 0.
                                If NumDefTyC >= 1 Then
                                    ' Each value is checked for length before its lookup. An empty
                                    ' or over-long value is reported with Traduc(14709) and only
                                    ' this line is skipped.
                                    If Datos(1).Length < 1 Or Datos(1).Length > 10 Then
                                        If qUIER Then EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14709), reg + 1, Datos(1), LineasArchivo(reg)))
                                        Continue For
                                    Else
                                        ' The lookup uses Lin(7) as it stands after the header's
                                        ' definitions were added, so a value given in column 45 of
                                        ' the header is found here.
                                        filtro = "NumD = 1 AND Descripcion = '" & Datos(1).Replace("'", "''") & "'"
                                        fIdArticulos_TyC_Definicion = Nothing
                                        For Each fIdArticulos_TyC_Definicion In fGrabar.Lin(7).Select(filtro)
                                            Exit For
                                        Next
                                        If fIdArticulos_TyC_Definicion IsNot Nothing Then
                                            ' Def2 and Def3 are zeroed at once, so a one-dimension
                                            ' variant is keyed as D1, 0, 0.
                                            Def1 = fIdArticulos_TyC_Definicion.IdLinea : Def2 = Decimal.Zero : Def3 = Decimal.Zero
                                        Else
                                            If qUIER Then EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14710), reg + 1, Datos(1), LineasArchivo(reg)))
                                            Continue For
                                        End If
                                    End If
                                End If
                                If NumDefTyC >= 2 Then
                                    ' Column 2 is checked only for two or three dimensions; for
                                    ' one dimension it is not read.
                                    If Datos(2).Length < 1 Or Datos(2).Length > 10 Then
                                        If qUIER Then EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14711), reg + 1, Datos(2), LineasArchivo(reg)))
                                        Continue For
                                    Else
                                        filtro = "NumD = 2 AND Descripcion = '" & Datos(2).Replace("'", "''") & "'"
                                        fIdArticulos_TyC_Definicion = Nothing
                                        For Each fIdArticulos_TyC_Definicion In fGrabar.Lin(7).Select(filtro)
                                            Exit For
                                        Next
                                        If fIdArticulos_TyC_Definicion IsNot Nothing Then
                                            ' Def3 is zeroed, so a two-dimension variant is keyed
                                            ' as D1, D2, 0.
                                            Def2 = fIdArticulos_TyC_Definicion.IdLinea : Def3 = Decimal.Zero
                                        Else
                                            If qUIER Then EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14712), reg + 1, Datos(2), LineasArchivo(reg)))
                                            Continue For
                                        End If
                                    End If
                                End If
                                ' Column 3 is read only for three dimensions.
                                If NumDefTyC = 3 Then
                                    If Datos(3).Length < 1 Or Datos(3).Length > 10 Then
                                        If qUIER Then EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14713), reg + 1, Datos(3), LineasArchivo(reg)))
                                        Continue For
                                    Else
                                        filtro = "NumD = 3 AND Descripcion = '" & Datos(3).Replace("'", "''") & "'"
                                        fIdArticulos_TyC_Definicion = Nothing
                                        For Each fIdArticulos_TyC_Definicion In fGrabar.Lin(7).Select(filtro)
                                            Exit For
                                        Next
                                        If fIdArticulos_TyC_Definicion IsNot Nothing Then
                                            ' With all three values found, the key is complete.
                                            Def3 = fIdArticulos_TyC_Definicion.IdLinea
                                        Else
                                            If qUIER Then EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14714), reg + 1, Datos(3), LineasArchivo(reg)))
                                            Continue For
                                        End If
                                    End If
                                End If

                                ' Column 15 is the variant's alternative code, 30 characters at
                                ' most. A longer code refuses the line rather than being cut.
                                If Datos(15).Length > 30 Then
                                    ' The literal message shows column 15 and the line.
                                    If qUIER Then EventLogger.WriteRapportLine(String.Format("EN LA FILA {0} DEL ARCHIVO DE ARTÍCULOS DE TALLA Y COLOR, EL CAMPO DEL CÓDIGO ALTERNATIVO '{1}' TIENE UNA LONGITUD INCORRECTA >>> {2}", reg + 1, Datos(15), LineasArchivo(reg)))
                                    Continue For
                                Else

                                    ' These values are declared inside the loop but are always
                                    ' assigned before use, since any failed parse leaves the line
                                    ' first.
                                    Dim PVP1L, PVP2L, PVP3L, PVP4L, PVP5L As Decimal
                                    Dim PReb1L, PReb2L, PReb3L As Decimal
                                    Dim DtoReb1L, DtoReb2L, DtoReb3L As Decimal
                                    ' Columns 4 to 8 hold the five prices, columns 9, 11 and 13
                                    ' the PReb values, and columns 10, 12 and 14 the discounts. A
                                    ' field that fails refuses only this L line; the header and
                                    ' its other variants are kept, because ErrorEnCabeceraxx is
                                    ' left untouched.
                                    If Not zDecimales.TryParseRenverel(Datos(4), PVP1L) Then
                                        ' A bad column 4 is reported with the same Traduc(14643)
                                        ' used for the header's first price.
                                        If qUIER Then EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14643), reg + 1, LineasArchivo(reg)))
                                        Continue For
                                    End If
                                    If Not zDecimales.TryParseRenverel(Datos(5), PVP2L) Then
                                        If qUIER Then EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14644), reg + 1, LineasArchivo(reg)))
                                        Continue For
                                    End If
                                    If Not zDecimales.TryParseRenverel(Datos(6), PVP3L) Then
                                        If qUIER Then EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14645), reg + 1, LineasArchivo(reg)))
                                        Continue For
                                    End If
                                    If Not zDecimales.TryParseRenverel(Datos(7), PVP4L) Then
                                        If qUIER Then EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14646), reg + 1, LineasArchivo(reg)))
                                        Continue For
                                    End If
                                    If Not zDecimales.TryParseRenverel(Datos(8), PVP5L) Then
                                        If qUIER Then EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14647), reg + 1, LineasArchivo(reg)))
                                        Continue For
                                    Else
                                        ' FPrecio is applied only once all five prices have
                                        ' parsed.
                                        PVP1L = FPrecio(PVP1L) : PVP2L = FPrecio(PVP2L) : PVP3L = FPrecio(PVP3L) : PVP4L = FPrecio(PVP4L) : PVP5L = FPrecio(PVP5L)
                                    End If
                                    ' The PReb values sit in columns 9, 11 and 13, between the
                                    ' discounts, and are parsed in that order.
                                    If Not zDecimales.TryParseRenverel(Datos(9), PReb1L) Then
                                        If qUIER Then EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14715), reg + 1, LineasArchivo(reg)))
                                        Continue For
                                    End If
                                    If Not zDecimales.TryParseRenverel(Datos(11), PReb2L) Then
                                        If qUIER Then EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14716), reg + 1, LineasArchivo(reg)))
                                        Continue For
                                    End If
                                    If Not zDecimales.TryParseRenverel(Datos(13), PReb3L) Then
                                        If qUIER Then EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14717), reg + 1, LineasArchivo(reg)))
                                        Continue For
                                    Else
                                        ' FPrecio formats the three PReb values once all three
                                        ' have parsed.
                                        PReb1L = FPrecio(PReb1L) : PReb2L = FPrecio(PReb2L) : PReb3L = FPrecio(PReb3L)
                                    End If
                                    ' The discounts sit in columns 10, 12 and 14, and all three
                                    ' are parsed before any range check.
                                    If Not zDecimales.TryParseRenverel(Datos(10), DtoReb1L) Then
                                        If qUIER Then EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14718), reg + 1, LineasArchivo(reg)))
                                        Continue For
                                    End If
                                    If Not zDecimales.TryParseRenverel(Datos(12), DtoReb2L) Then
                                        If qUIER Then EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14719), reg + 1, LineasArchivo(reg)))
                                        Continue For
                                    End If
                                    If Not zDecimales.TryParseRenverel(Datos(14), DtoReb3L) Then
                                        If qUIER Then EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14720), reg + 1, LineasArchivo(reg)))
                                        Continue For
                                    ElseIf DtoReb1L < Decimal.Zero Or DtoReb1L >= 100 Then
                                        ' Each discount must be from 0 up to, but not including,
                                        ' 100. Example: 99.99 is accepted and 100 is refused.
                                        If qUIER Then EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14721), reg + 1, LineasArchivo(reg)))
                                        Continue For
                                    ElseIf DtoReb2L < Decimal.Zero Or DtoReb2L >= 100 Then
                                        If qUIER Then EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14722), reg + 1, LineasArchivo(reg)))
                                        Continue For
                                    ElseIf DtoReb3L < Decimal.Zero Or DtoReb3L >= 100 Then
                                        If qUIER Then EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14723), reg + 1, LineasArchivo(reg)))
                                        Continue For
                                    Else
                                        ' FPorcentaje is applied only after all three pass the
                                        ' range check.
                                        DtoReb1L = FPorcentaje(DtoReb1L) : DtoReb2L = FPorcentaje(DtoReb2L) : DtoReb3L = FPorcentaje(DtoReb3L)
                                    End If

                                    ' A variant is keyed by its D1, D2, D3 trio. A row with the
                                    ' same trio is updated in place. Otherwise a new row is added
                                    ' with zeros and filled below. Example: a variant with D1 = 2,
                                    ' D2 = 1 and D3 = 0 on a two-dimension article.
                                    filtro = "D1 = " & Def1 & " AND D2 = " & Def2 & " AND D3 = " & Def3
                                    ' The Def values are whole numbers, so the filter reads like
                                    ' D1 = 2 AND D2 = 1 AND D3 = 0.
                                    fIdArticulos_TyC = Nothing
                                    ' Lin(8) holds the variant rows of the article in fGrabar.
                                    For Each fIdArticulos_TyC In fGrabar.Lin(8).Select(filtro)
                                        Exit For
                                    Next
                                    If fIdArticulos_TyC Is Nothing Then
                                        ' A new row has every price, discount and code zeroed or
                                        ' blanked first, so no column is left null before the
                                        ' values below are set.
                                        fIdArticulos_TyC = fGrabar.Lin(8).NewRow
                                        ' Uses idArticulo from the header, the Decimal form of
                                        ' column 1.
                                        fIdArticulos_TyC.Articulo = idArticulo
                                        fIdArticulos_TyC.D1 = Def1 : fIdArticulos_TyC.D2 = Def2 : fIdArticulos_TyC.D3 = Def3
                                        fIdArticulos_TyC.PVP1 = Decimal.Zero : fIdArticulos_TyC.PVP2 = Decimal.Zero : fIdArticulos_TyC.PVP3 = Decimal.Zero : fIdArticulos_TyC.PVP4 = Decimal.Zero : fIdArticulos_TyC.PVP5 = Decimal.Zero
                                        fIdArticulos_TyC.PReb1 = Decimal.Zero : fIdArticulos_TyC.PReb2 = Decimal.Zero : fIdArticulos_TyC.PReb3 = Decimal.Zero
                                        fIdArticulos_TyC.DtoReb1 = Decimal.Zero : fIdArticulos_TyC.DtoReb2 = Decimal.Zero : fIdArticulos_TyC.DtoReb3 = Decimal.Zero
                                        fIdArticulos_TyC.CodigoAlternativo = ""
                                        ' Added before its values are set; the assignments below
                                        ' fill it in place.
                                        fGrabar.Lin(8).Rows.Add(fIdArticulos_TyC)
                                    End If
                                    ' An existing variant has all its prices, PReb values,
                                    ' discounts and alternative code replaced by the line's
                                    ' values; none of them is kept.
                                    fIdArticulos_TyC.PVP1 = PVP1L
                                    fIdArticulos_TyC.PVP2 = PVP2L
                                    fIdArticulos_TyC.PVP3 = PVP3L
                                    fIdArticulos_TyC.PVP4 = PVP4L
                                    fIdArticulos_TyC.PVP5 = PVP5L
                                    fIdArticulos_TyC.PReb1 = PReb1L
                                    fIdArticulos_TyC.PReb2 = PReb2L
                                    fIdArticulos_TyC.PReb3 = PReb3L
                                    fIdArticulos_TyC.DtoReb1 = DtoReb1L
                                    fIdArticulos_TyC.DtoReb2 = DtoReb2L
                                    fIdArticulos_TyC.DtoReb3 = DtoReb3L
                                    ' Column 15 as read, at most 30 characters.
                                    fIdArticulos_TyC.CodigoAlternativo = Datos(15)
                                    ' Every accepted L line, whether it creates a variant or
                                    ' updates one, takes the current counter value and advances
                                    ' it.
                                    fIdArticulos_TyC.CodigoAlternativoBDP = ContCodigoAlternativoBDP
                                    ' Example: with the counter at 121, this variant gets 121 and
                                    ' the next accepted L line of the same header gets 122.
                                    ContCodigoAlternativoBDP += 1
                                End If

                            Else
                                ' Reported with Traduc(14724). Only this line is skipped; the
                                ' header is untouched.
                                If qUIER Then
                                    EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14724), reg + 1, LineasArchivo(reg)))
                                End If
                                Continue For
                            End If

                        End If
                        ' An S line saves the article held by fGrabar together with all its
                        ' variant changes. It does nothing after a refused header or when header
                        ' validation errors were found. A failed save is logged with the
                        ' validation list.
                        If Datos(0) = "S" And ErrorEnCabeceraxx = False Then
                            ' Only a header whose validation list came back empty lets its S line
                            ' save.
                            If AuxTextoError = "" Then
                                ' Nothing resets ErrorEnCabeceraxx or AuxTextoError after a save,
                                ' so a second S line for the same header calls Grabar again on the
                                ' same article.
                                If Not fGrabar.Grabar(False, True, True, True) Then
                                    If qUIER Then
                                        ' Reported with Traduc(14725), the code, the line and the
                                        ' validation list as it stands after the failed save.
                                        EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(14725), reg + 1, idArticulo, LineasArchivo(reg), fGrabar.ListaErroresValidacion))
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            Next
        End If
    End Sub

End Class
