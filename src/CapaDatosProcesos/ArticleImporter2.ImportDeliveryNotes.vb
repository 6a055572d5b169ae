' Imports a purchase delivery-note text file into saved delivery notes, and can then update
' article sale prices from it. ImportDeliveryNotes reads the whole file once and makes four passes
' over the same array of lines. The first pass checks line types, the second checks block order,
' the third validates fields and may create missing warehouses and tax rates, and the fourth
' builds, validates and saves one note per C…S block. All passes share structureOk, so a failure
' in any checking pass stops every later pass and no note is saved. Messages reach the trace
' opened through EventLogger only when the import row asks for a report.
Imports CapaUtil.zDecimales
Imports CapaUtil
Imports CapaDatos.DsImportaciones
Imports System.Windows.Forms

Partial Public Class ArticleImporter2

#Region "Importación Albaranes Compras"

    ''' <summary>
    ''' Each C line opens a note header, each following L line adds a line to that note, and an S
    ''' line saves it. The processing pass reads C fields as supplier, note date, delivery date,
    ''' supplier note number, warehouse, note type and an S/N exemption flag. albaranNumber is set
    ''' to the number drawn for each header in turn, so it ends with the last one, or Nothing when
    ''' that last header failed. priceDifferences is appended to only when the caller passes a
    ''' non-Nothing string.
    ''' </summary>
    Public Shared Sub ImportDeliveryNotes(ByVal importRow As DTImportRow, ByVal serie As String, ByVal rapportFlag As Boolean, Optional ByRef albaranNumber As Decimal = 0D, Optional ByRef priceDifferences As String = Nothing)
        ' --------------------------------------------------------
        ' Importa Albaranes Compras
        ' Entrada:
        '       serie= Serie del Albarán a Importar
        ' Salida:
        '       albaranNumber= Número de Albarán Importado
        ' --------------------------------------------------------
        Dim albaran As New PriceUpdater2(True, False)
        Dim counterAlbaran As New PriceUpdater2(False, False)
        ' The import options are copied once from the import row and stay fixed for the whole
        ' file.
        Dim writeRapport As Boolean, rapportFile As String, importFile As String
        Dim createWarehouse As Boolean, createIva As Boolean, updateType As Integer, useUdSup As Boolean, askConfirmation As Boolean, checkUpcChange As Boolean, separator As String

        writeRapport = importRow.Rapport
        rapportFile = importRow.FicheroRapport
        importFile = importRow.FicheroAlbaC
        createWarehouse = importRow.AlbaCCrearAlmacen
        createIva = importRow.AlbaCCrearIVA
        updateType = importRow.AlbaCTipoActualiz
        useUdSup = importRow.AlbaCUdSup
        askConfirmation = importRow.AlbaCPedirConfirm
        checkUpcChange = importRow.AlbaCCambioUPC
        separator = ResolveSeparator(importRow.Separador)

        ' Comprueba existencia fichero
        If FileIO.FileSystem.FileExists(importFile) = False Then Exit Sub
        ' Si se generará traza, la abrimos.
        If writeRapport Then EventLogger.WriteLog(rapportFile, rapportFlag)

        Dim newNumber As Decimal, errorList As String
        Dim fileText As String, lineRow As CapaDatos_Stocks.DsAlbaranesC.AlbaranesC_LineasRow
        Dim lineNumber As Integer, lineText As String, lineType As String, nextType As String, lines As String()
        Dim fields As String()
        ' structureOk is shared by the three checking passes and gates the processing pass. Once
        ' it is False, no later pass runs and nothing is saved.
        Dim structureOk As Boolean = True ' Detecta error estructura datos importación
        Dim dateValue As DateTime
        Dim warehouseAdapter As New CapaUtil.zTableAdapter
        Dim ivaAdapter As New CapaUtil.zTableAdapter
        Dim supplierAdapter As New CapaUtil.zTableAdapter

        ' These are in-memory copies of the masters. When the validation pass creates a warehouse
        ' or tax rate, it adds the row here, so later lines with the same code find it instead of
        ' creating it again.
        Dim warehouses As New CapaDatos_Stocks.DsAlmacenes.AlmacenesDataTable ' Almacenes del sistema
        Dim ivas As New CapaDatos.DsIva.IvaDataTable ' Ivas del sistema
        Dim suppliers As New CapaDatos_Stocks.DsProveedores.ProveedoresDataTable ' Proveedores

        ' lastIvaCode starts as the Codigo of the last filled IVA row, and each rate created
        ' during validation takes the next integer. With an empty IVA table it starts at 0, so the
        ' first created code is 1.
        Dim lastIvaCode As Decimal
        Dim ivaRow As CapaDatos.DsIva.IvaRow
        Dim ivaMaint As New TaxCalculator
        Dim warehouseMaint As New WarehouseLookup
        Dim warehouseRow As CapaDatos_Stocks.DsAlmacenes.AlmacenesRow
        Dim salePrices As Decimal()
        Dim newPvp As Decimal, articleCode As Decimal
        ' A single article maintenance object is reused for every read and save in the price check
        ' and price update, and each Leer replaces the article loaded before.
        Dim article As New ArticuloMantenimiento(False, False, False, False, False, False, False, False, False, False, False)
        Dim priceRecords As PriceUpdater2.PriceRecord()
        ' The same articleLookupState variable, starting at 0, is handed to every
        ' ResolveArticleCode call in both the validation and processing passes.
        Dim articleLookupState As Decimal
        articleLookupState = 0
        Dim price As Decimal, currentUpc As Decimal, discount As Decimal, netPrice As Decimal
        ' With missingArticleMode at 2, an L line whose article cannot be resolved is reported and
        ' skipped rather than rejecting the whole file.
        Dim missingArticleMode As Integer = 2

        Dim headerError As Boolean
        Dim lineCount As Decimal, ivaPercent As Decimal, parsedValue As Decimal, ivaCode As Decimal
        Dim ivaFound As Boolean, updatePrices As Boolean
        Dim updateAnswer As DialogResult, confirmAnswer As DialogResult
        Dim warehouseCode As Decimal, headerCode As Decimal
        ' hasRecargo is set per header from the supplier's equivalence-surcharge flag, and it
        ' decides whether that note's lines carry the tax rate's Recargo.
        Dim hasRecargo As Boolean
        Dim recargoPercent As Decimal
        Dim lineIndex As Integer

        ' salePrices and priceRecords are both indexed by the line number within the current note,
        ' so index 0 is never used for a real line.
        ReDim salePrices(0)
        ReDim priceRecords(0)

        ' Lectura Maestros Stocks
        warehouseAdapter.Fill(warehouses, "Codigo", "Almacenes", "", "Codigo", True, True, "")

        ' Lectura Maestro IVA
        ivaAdapter.Fill(ivas, "Codigo,Iva,Recargo", "Iva", "", "Codigo", True, True, "")

        If ivas.Rows.Count > 0 Then
            ' Takes the code from the last row in the filled table, not the highest value searched
            ' for, so the order given to Fill matters here.
            lastIvaCode = CDec(ivas.Rows(ivas.Count - 1).Item("Codigo"))
        Else
            lastIvaCode = 0
        End If

        ' Lectura del archivo a importar
        Try
            ' The text is read with the Windows-1252 code page. If the read fails, the error is
            ' logged and the method returns without importing anything.
            fileText = zClsAplicacion.FileSystemVB6.ReadAllTextVB6(importFile, 1252)
        Catch ex As Exception
            If writeRapport Then EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(7697), importFile))
            Exit Sub
        End Try

        ' Obtenemos de cada línea el tipo para Analizar.
        lines = Split(fileText, vbCrLf)
        ' The first pass requires every trimmed line to be non-empty and to start with C, L or S.
        ' This guarantee lets the second pass take Substring(0, 1) safely. Unlike the later
        ' passes, it does not stop at the first bad line, so every faulty line gets reported.
        For lineNumber = 0 To lines.GetUpperBound(0)
            ' DoEvents keeps the window responsive on long files, but it also lets other UI events
            ' run in the middle of the import.
            Application.DoEvents()
            lineText = lines(lineNumber).Trim
            If lineText = "" Then
                If writeRapport Then
                    EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(7700), lineNumber + 1, lines(lineNumber)))
                End If
                structureOk = False
            Else
                lineType = lineText.Substring(0, 1)
                If lineType <> "C" And lineType <> "L" And lineType <> "S" Then
                    If writeRapport Then
                        EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(7698), lineNumber + 1, lines(lineNumber)))
                    End If
                    structureOk = False
                End If
            End If
        Next lineNumber

        ' Analizamos la estructura del fichero a Importar
        If structureOk = True Then
            ' The second pass compares each line's type with the type of the next line. C may not
            ' be followed by C, L may not be followed by C, and S may only be followed by C.
            ' Example: C,L,L,S,C,S passes, while C,L,C fails at the second line because the first
            ' note was never closed by S.
            For lineNumber = 0 To lines.GetUpperBound(0)
                Application.DoEvents()
                ' The last element has no following line to pair with, so it is handled by the
                ' Else branch instead.
                If lineNumber < lines.GetUpperBound(0) Then
                    ' Análisis de bloques
                    lineText = lines(lineNumber).Trim
                    lineType = lineText.Substring(0, 1)
                    lineText = lines(lineNumber + 1).Trim
                    nextType = lineText.Substring(0, 1)

                    If lineType = "C" And nextType = "C" Then
                        If writeRapport Then
                            EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(7702), lineNumber + 1, lines(lineNumber)))
                        End If
                        structureOk = False
                        Exit For
                    End If
                    If lineType = "L" And nextType = "C" Then
                        If writeRapport Then
                            EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(7703), lineNumber + 1, lines(lineNumber)))
                        End If
                        structureOk = False
                        Exit For
                    End If
                    If lineType = "S" And nextType <> "C" Then
                        If writeRapport Then
                            EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(7704), lineNumber + 1, lines(lineNumber)))
                        End If
                        structureOk = False
                        Exit For
                    End If
                Else ' Fin archivo, comprobar que la última línea es una S. Para confirmar la existencia de al menos un albarán + linea de albarán.
                    ' The final line must be S so that the last block is closed and gets saved in
                    ' the processing pass.
                    lineText = lines(lineNumber).Trim
                    lineType = lineText.Substring(0, 1)
                    If lineType <> "S" Then
                        EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(7705), lineNumber + 1, lines(lineNumber)))
                        structureOk = False
                        Exit For
                    End If
                End If
            Next lineNumber

        End If

        ' Validación campos
        If structureOk = True Then
            structureOk = True
            ' The third pass stops at the first invalid field. It also creates missing warehouses
            ' and tax rates in the database as it goes, so a file rejected later in this pass may
            ' already have created some of them.
            For lineNumber = 0 To lines.GetUpperBound(0)
                Application.DoEvents()
                lineText = lines(lineNumber).Trim
                If lineText = "" Then Continue For
                ' fields(0) is the whole text before the first separator. A line such as "CX"
                ' followed by fields passes the first pass on its first character, yet it reaches
                ' Case Else here.
                fields = Split(lineText, separator)
                Select Case fields(0)
                    Case "C" ' 8 Elementos
                        ' A C line needs at least eight fields (upper bound 7); any extra fields
                        ' are ignored.
                        If fields.GetUpperBound(0) < 7 Then
                            If writeRapport Then
                                EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(7706), lineNumber + 1, lines(lineNumber)))
                            End If
                            structureOk = False
                            Exit For
                        End If
                        ' Número albarán
                        If fields(1).Length < 1 OrElse fields(1).Length > 9 Then
                            If writeRapport Then
                                EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(7707), lineNumber + 1, lines(lineNumber)))
                            End If
                            structureOk = False
                            Exit For
                        End If
                        If zRutinas.IsNumericoPuro(fields(1)) = False Then
                            If writeRapport Then
                                EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(7708), lineNumber + 1, lines(lineNumber)))
                            End If
                            structureOk = False
                            Exit For
                        End If
                        If TryParseRenverel(fields(1), parsedValue) = False Then
                            If writeRapport Then
                                EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(7709), lineNumber + 1, lines(lineNumber)))
                            End If
                            structureOk = False
                            Exit For
                        End If
                        If parsedValue < 1 Or parsedValue > 999999999 Then
                            If writeRapport Then
                                EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(7710), lineNumber + 1, lines(lineNumber)))
                            End If
                            structureOk = False
                            Exit For
                        End If
                        headerCode = parsedValue
                        ' Fecha Albarán
                        If DateTime.TryParse(fields(2), dateValue) = False Then
                            If writeRapport Then
                                EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(7711), lineNumber + 1, lines(lineNumber)))
                            End If
                            structureOk = False
                            Exit For
                        End If
                        ' Fecha Entrega
                        If DateTime.TryParse(fields(3), dateValue) = False Then
                            If writeRapport Then
                                EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(7712), lineNumber + 1, lines(lineNumber)))
                            End If
                            structureOk = False
                            Exit For
                        End If
                        ' Número Albarán Proveedor
                        If fields(4).Length > 15 Then
                            fields(4) = fields(4).Substring(0, 15)
                            If writeRapport Then
                                EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(7713), lineNumber + 1, lines(lineNumber)))
                            End If
                        End If
                        ' Cód Proveedor
                        If fields(5).Length < 1 OrElse fields(5).Length > 6 Then
                            If writeRapport Then
                                EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(7714), lineNumber + 1, lines(lineNumber)))
                            End If
                            structureOk = False
                            Exit For
                        End If
                        If zRutinas.IsNumericoPuro(fields(5)) = False Then
                            If writeRapport Then
                                EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(7716), lineNumber + 1, lines(lineNumber)))
                            End If
                            structureOk = False
                            Exit For
                        End If

                        If TryParseRenverel(fields(5), parsedValue) = False Then
                            If writeRapport Then
                                EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(7718), lineNumber + 1, lines(lineNumber)))
                            End If
                            structureOk = False
                            Exit For
                        End If
                        If parsedValue < 1 Or parsedValue > 999999 Then
                            If writeRapport Then
                                EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(7719), lineNumber + 1, lines(lineNumber)))
                            End If
                            structureOk = False
                            Exit For
                        End If
                        ' Almacen
                        If fields(6).Length < 1 OrElse fields(6).Length > 6 Then
                            If writeRapport Then
                                EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(7720), lineNumber + 1, lines(lineNumber)))
                            End If
                            structureOk = False
                            Exit For
                        End If
                        If zRutinas.IsNumericoPuro(fields(6)) = False Then
                            If writeRapport Then
                                EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(7721), lineNumber + 1, lines(lineNumber)))
                            End If
                            structureOk = False
                            Exit For
                        End If

                        If TryParseRenverel(fields(6), parsedValue) = False Then
                            If writeRapport Then
                                EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(7724), lineNumber + 1, lines(lineNumber)))
                            End If
                            structureOk = False
                            Exit For
                        End If
                        If parsedValue < 1 Or parsedValue > 999999 Then
                            If writeRapport Then
                                EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(7725), lineNumber + 1, lines(lineNumber)))
                            End If
                            structureOk = False
                            Exit For
                        End If

                        ' The flag must be exactly "S" or "N", compared case-sensitively.
                        If fields(7) <> "S" And fields(7) <> "N" Then
                            If writeRapport Then
                                EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(7726), lineNumber + 1, lines(lineNumber), AppState.GeneralParams.Nombre_Impuesto_Corto))
                            End If
                            structureOk = False
                            Exit For
                        End If
                        ' The warehouse check uses the fifth field, which is the field the
                        ' processing pass stores as the header's Cod_Almacen.
                        TryParseRenverel(fields(5), parsedValue)
                        warehouseRow = warehouses.FindByCodigo(parsedValue)
                        If warehouseRow Is Nothing Then
                            ' When creation is enabled, a warehouse is saved with a translated
                            ' description built from its code and added to the local table. If the
                            ' save fails or creation is disabled, the whole file is rejected.
                            If createWarehouse = True Then
                                ' Crear almacen
                                warehouseMaint.Nuevo(parsedValue)
                                warehouseMaint.Cabecera.Descripcion = String.Format(Traducs.Traducs.Traduc(7728), parsedValue.ToString)
                                warehouseMaint.RellenaNulosCabecera()
                                If warehouseMaint.Grabar(False, True, True, True) = True Then
                                    warehouseRow = warehouses.NewAlmacenesRow
                                    warehouseRow.Codigo = parsedValue
                                    warehouses.AddAlmacenesRow(warehouseRow)
                                Else
                                    If writeRapport Then
                                        EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(7730), lineNumber + 1, lines(lineNumber)))
                                    End If
                                    structureOk = False
                                    Exit For
                                End If
                            Else
                                If writeRapport Then
                                    EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(7732), lineNumber + 1, lines(lineNumber)))
                                End If
                                structureOk = False
                                Exit For
                            End If
                        End If
                    Case "L" ' 10 Elementos
                        ' An L line needs at least ten fields: type, article, description, units,
                        ' cost price, discount, tax percent, gifted units, sale price and
                        ' warehouse.
                        If fields.GetUpperBound(0) < 9 Then
                            If writeRapport Then
                                EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(7734), lineNumber + 1, lines(lineNumber)))
                            End If
                            structureOk = False
                            Exit For
                        End If
                        ' ResolveArticleCode turns the file's article text into the system article
                        ' code, using the current header code. An empty result means no article
                        ' was found.
                        fields(1) = StockSummaryBuilder.ResolveArticleCode(fields(1), headerCode, articleLookupState)
                        If fields(1) = "" Then
                            If writeRapport Then
                                EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(13436), lineNumber + 1, lines(lineNumber)))
                            End If
                            If missingArticleMode = 2 Then
                                Continue For
                            Else
                                structureOk = False
                                Exit For
                            End If
                        End If

                        ' The resolved code must be 1 to 13 characters, purely digits, and at
                        ' least 1.
                        If fields(1).Length < 1 OrElse fields(1).Length > 13 Then
                            If writeRapport Then
                                EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(7736), lineNumber + 1, lines(lineNumber)))
                            End If
                            structureOk = False
                            Exit For
                        End If
                        If zRutinas.IsNumericoPuro(fields(1)) = False Then
                            If writeRapport Then
                                EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(7738), lineNumber + 1, lines(lineNumber)))
                            End If
                            structureOk = False
                            Exit For
                        End If

                        If TryParseRenverel(fields(1), parsedValue) = False Then
                            If writeRapport Then
                                EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(7740), lineNumber + 1, lines(lineNumber)))
                            End If
                            structureOk = False
                            Exit For
                        End If
                        If parsedValue < 1 Then
                            If writeRapport Then
                                EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(7742), lineNumber + 1, lines(lineNumber)))
                            End If
                            structureOk = False
                            Exit For
                        End If

                        ' A description over 50 characters is cut and reported as a warning only.
                        If fields(2).Length > 50 Then
                            fields(2) = fields(2).Substring(0, 50)
                            If writeRapport Then
                                EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(7745), lineNumber + 1, lines(lineNumber)))
                            End If
                        End If
                        ' Units and cost price only need to parse; no range is checked, so zero or
                        ' negative values pass.
                        If TryParseRenverel(fields(3), parsedValue) = False Then
                            If writeRapport Then
                                EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(7748), lineNumber + 1, lines(lineNumber)))
                            End If
                            structureOk = False
                            Exit For
                        End If
                        If TryParseRenverel(fields(4), parsedValue) = False Then
                            If writeRapport Then
                                EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(7751), lineNumber + 1, lines(lineNumber)))
                            End If
                            structureOk = False
                            Exit For
                        End If

                        If TryParseRenverel(fields(5), parsedValue) = False Then
                            If writeRapport Then
                                EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(7753), lineNumber + 1, lines(lineNumber)))
                            End If
                            structureOk = False
                            Exit For
                        End If
                        ' The discount is accepted from 0 to 100 inclusive, while the tax percent
                        ' below must be at least 0 and strictly under 100.
                        If parsedValue < 0 Or parsedValue > 100 Then
                            If writeRapport Then
                                EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(7757), lineNumber + 1, lines(lineNumber)))
                            End If
                            structureOk = False
                            Exit For
                        End If

                        If TryParseRenverel(fields(6), ivaPercent) = False Then
                            If writeRapport Then
                                EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(7758), lineNumber + 1, lines(lineNumber), AppState.GeneralParams.Nombre_Impuesto_Corto))
                            End If
                            structureOk = False
                            Exit For
                        End If
                        If ivaPercent < 0 Or ivaPercent >= 100 Then
                            If writeRapport Then
                                EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(7760), lineNumber + 1, lines(lineNumber), AppState.GeneralParams.Nombre_Impuesto_Corto))
                            End If
                            structureOk = False
                            Exit For
                        End If
                        If TryParseRenverel(fields(7), parsedValue) = False Then
                            If writeRapport Then
                                EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(7763), lineNumber + 1, lines(lineNumber)))
                            End If
                            structureOk = False
                            Exit For
                        End If
                        If TryParseRenverel(fields(8), parsedValue) = False Then
                            If writeRapport Then
                                EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(7764), lineNumber + 1, lines(lineNumber)))
                            End If
                            structureOk = False
                            Exit For
                        End If
                        ' Gifted units and sale price only need to parse; only the warehouse field
                        ' gets a length, digit and range check.
                        If fields(9).Length < 1 OrElse fields(9).Length > 6 Then
                            If writeRapport Then
                                EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(7766), lineNumber + 1, lines(lineNumber)))
                            End If
                            structureOk = False
                            Exit For
                        End If
                        If zRutinas.IsNumericoPuro(fields(9)) = False Then
                            If writeRapport Then
                                EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(7768), lineNumber + 1, lines(lineNumber)))
                            End If
                            structureOk = False
                            Exit For
                        End If

                        If TryParseRenverel(fields(9), warehouseCode) = False Then
                            If writeRapport Then
                                EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(7769), lineNumber + 1, lines(lineNumber)))
                            End If
                            structureOk = False
                            Exit For
                        End If
                        If warehouseCode < 1 Or warehouseCode > 999999 Then
                            If writeRapport Then
                                EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(7770), lineNumber + 1, lines(lineNumber)))
                            End If
                            structureOk = False
                            Exit For
                        End If
                        ' The tax rate is matched by exact equality with the percent as written in
                        ' the line, and the first matching row's code is taken.
                        ivaFound = False
                        For Each ivaRow In ivas.Select
                            If ivaRow.Iva = ivaPercent Then
                                ivaCode = ivaRow.Codigo
                                ivaFound = True
                                Exit For
                            End If
                        Next
                        If ivaFound = False Then
                            ' When creation is enabled, a new rate is saved under the next code
                            ' and added locally with Recargo 0, so later lines with the same
                            ' percent reuse it. A rate created here therefore carries no
                            ' equivalence surcharge during this import.
                            If createIva = True Then
                                ' Crear IVA
                                lastIvaCode = lastIvaCode + 1
                                ivaMaint.Nuevo(lastIvaCode)
                                ivaMaint.Cabecera.Iva = ivaPercent
                                ivaMaint.RellenaNulosCabecera()
                                If ivaMaint.Grabar(False, True, True, True) Then
                                    ivaRow = ivas.NewIvaRow
                                    ivaRow.Codigo = lastIvaCode
                                    ivaRow.Iva = ivaPercent
                                    ivaRow.Recargo = 0
                                    ivas.AddIvaRow(ivaRow)
                                Else
                                    If writeRapport Then
                                        EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(7771), lineNumber + 1, lines(lineNumber), AppState.GeneralParams.Nombre_Impuesto_Corto))
                                    End If
                                    structureOk = False
                                    Exit For
                                End If
                            Else
                                If writeRapport Then
                                    EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(7772), lineNumber + 1, lines(lineNumber), AppState.GeneralParams.Nombre_Impuesto_Corto))
                                End If
                                structureOk = False
                                Exit For
                            End If
                        End If
                        ' The line's own warehouse is checked and, if allowed, created the same
                        ' way as the header warehouse.
                        TryParseRenverel(fields(9), warehouseCode)
                        warehouseRow = warehouses.FindByCodigo(warehouseCode)
                        If warehouseRow Is Nothing Then
                            If createWarehouse = True Then
                                ' Crear almacen
                                warehouseMaint.Nuevo(warehouseCode)
                                warehouseMaint.Cabecera.Descripcion = String.Format(Traducs.Traducs.Traduc(7728), warehouseCode.ToString)
                                warehouseMaint.RellenaNulosCabecera()
                                If warehouseMaint.Grabar(False, True, True, True) = True Then
                                    warehouseRow = warehouses.NewAlmacenesRow
                                    warehouseRow.Codigo = warehouseCode
                                    warehouses.AddAlmacenesRow(warehouseRow)
                                Else
                                    If writeRapport Then
                                        EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(7776), lineNumber + 1, lines(lineNumber)))
                                    End If
                                    structureOk = False
                                    Exit For
                                End If
                            Else
                                If writeRapport Then
                                    EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(7778), lineNumber + 1, lines(lineNumber)))
                                End If
                                structureOk = False
                                Exit For
                            End If
                        End If
                    ' S lines carry no fields to check.
                    Case "S" ' Sin comprobaciones.
                    Case Else
                        If writeRapport Then
                            EventLogger.WriteRapportLine(Traducs.Traducs.Traduc(7780))
                        End If
                        structureOk = False
                        Exit For
                End Select
            Next lineNumber
        End If

        ' The processing pass runs only when all three checks passed for every line.
        If structureOk = True Then
            ' Tratamiento Archivo
            If updateType = 2 Or updateType = 3 Or updateType = 4 Then
                ' Asked once for the whole file. Yes passes the prices changed to
                ' ProcesarPreciosModificados.
                updateAnswer = zInterCU.MessageBoxRENVEREL(Traducs.Traducs.Traduc(7781), Traducs.Traducs.Traduc(7789), MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2, zMsgBox.EstiloBasico.Medio, 0, False)
                ' No is the default button, so pressing Enter leaves updatePrices False. For
                ' update type 1 no question is asked and updatePrices stays False.
                If updateAnswer = DialogResult.Yes Then
                    updatePrices = True
                Else
                    updatePrices = False
                End If
            End If
            ' Each C line starts a new note in memory, L lines add rows to it, and S saves it.
            ' headerError is reset at every C and gates that block's L and S lines.
            For lineNumber = 0 To lines.GetUpperBound(0)
                Application.DoEvents()
                lineText = lines(lineNumber).Trim
                If lineText = "" Then Continue For
                fields = Split(lineText, separator)
                Select Case fields(0)
                    Case "C"
                        ' Creación de Cabecera
                        headerError = False
                        newNumber = counterAlbaran.SiguienteNumero(serie, "")
                        albaranNumber = newNumber
                        ' SiguienteNumero returning 0 means no number was obtained. The header is
                        ' then flagged, and every L line and the S line of this block are skipped.
                        If newNumber = 0 Then
                            headerError = True
                            If writeRapport Then
                                EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(7782), lineNumber + 1, lines(lineNumber)))
                            End If
                            Continue For
                        End If
                        albaran.Nuevo(serie, newNumber)
                        ' Rellenamos uno a uno los valores de la cabecera.
                        TryParseRenverel(fields(1), parsedValue)
                        albaran.Cabecera.Cod_Proveedor = parsedValue
                        ' CDec is safe here because the third pass proved this field is purely
                        ' digits. headerCode now feeds both the supplier filter and the article
                        ' resolution for this block.
                        headerCode = CDec(fields(1))
                        ' The supplier is re-read for each header with a Codigo filter; if no
                        ' supplier is found, the note gets no equivalence surcharge.
                        supplierAdapter.Fill(suppliers, "Codigo,Recargo_Equivalencia", "Proveedores", "Codigo=" & headerCode, "Codigo", True, True, "")
                        If suppliers.Rows.Count > 0 Then
                            hasRecargo = CType(suppliers.Rows(0), CapaDatos_Stocks.DsProveedores.ProveedoresRow).Recargo_Equivalencia
                        Else
                            hasRecargo = False
                        End If
                        albaran.Cabecera.Tiene_RE = hasRecargo
                        DateTime.TryParse(fields(2), dateValue)
                        albaran.Cabecera.Fecha_Albaran = dateValue
                        DateTime.TryParse(fields(3), dateValue)
                        albaran.Cabecera.Fecha_Entrega = dateValue
                        albaran.Cabecera.Cod_Alba_Proveedor = fields(4)
                        TryParseRenverel(fields(5), parsedValue)
                        albaran.Cabecera.Cod_Almacen = parsedValue
                        TryParseRenverel(fields(6), parsedValue)
                        albaran.Cabecera.Tipo_Albaran = parsedValue
                        If fields(7) = "S" Then
                            albaran.Cabecera.IVA_Exento = True
                        Else
                            albaran.Cabecera.IVA_Exento = False
                        End If


                        albaran.RellenaNulosCabecera()
                        ' A non-empty list of validation errors marks the header, so its lines are
                        ' skipped and the note is not saved.
                        errorList = albaran.ListaErroresValidacion
                        If errorList <> "" Then
                            headerError = True
                            If writeRapport Then
                                EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(7783), lineNumber + 1, lines(lineNumber), errorList))
                            End If
                        End If

                        ' Line numbering and sale prices restart for each note.
                        lineCount = 0D
                        ReDim salePrices(0)
                    Case "L"
                        ' Creación de Líneas.
                        If headerError = True Then Continue For ' Si ha habido algún error en la Cabecera
                        lineRow = albaran.Lin(1).NewRow
                        lineRow.Serie_Albaran = serie
                        lineRow.Codigo = albaran.Cabecera.Codigo
                        ' lineCount goes up before the article is resolved, so an L line skipped
                        ' for a missing article still uses a number. For example, if the second of
                        ' three lines is skipped, the saved lines are 1 and 3. ReDim Preserve
                        ' grows salePrices so that salePrices(Linea) holds that line's sale price
                        ' for the check made at S.
                        lineCount = lineCount + 1
                        lineRow.Linea = Convert.ToInt32(lineCount)
                        ReDim Preserve salePrices(System.Convert.ToInt32(lineCount))
                        fields(1) = StockSummaryBuilder.ResolveArticleCode(fields(1), headerCode, articleLookupState)
                        If missingArticleMode = 2 Then
                            If fields(1) = "" Then
                                Continue For
                            End If
                        End If

                        TryParseRenverel(fields(1), parsedValue)
                        lineRow.Cod_Articulo = parsedValue
                        lineRow.Descripcion_Articulo = fields(2)
                        TryParseRenverel(fields(3), parsedValue)
                        parsedValue = FUdsAlmacen(parsedValue)
                        lineRow.Uds = parsedValue
                        TryParseRenverel(fields(4), parsedValue)
                        parsedValue = FPrecioAlmacen(parsedValue)
                        lineRow.Precio = parsedValue
                        ' price and discount hold the values stored on the line, for the net-price
                        ' check below.
                        price = parsedValue
                        TryParseRenverel(fields(5), parsedValue)
                        ' The discount is rounded to two decimals away from zero, for example
                        ' 12.345 becomes 12.35.
                        parsedValue = RoundRenverel(parsedValue, 2, System.MidpointRounding.AwayFromZero)
                        lineRow.Dto = parsedValue
                        discount = parsedValue
                        TryParseRenverel(fields(6), parsedValue)
                        ' The tax percent is rounded the same way before matching, for example
                        ' 21.005 becomes 21.01. ivaCode and recargoPercent are set only when a row
                        ' matches this rounded value.
                        parsedValue = RoundRenverel(parsedValue, 2, System.MidpointRounding.AwayFromZero)
                        For Each ivaRow In ivas.Select
                            If ivaRow.Iva = parsedValue Then
                                ivaCode = ivaRow.Codigo
                                recargoPercent = ivaRow.Recargo
                                Exit For
                            End If
                        Next
                        lineRow.Cod_IVA = ivaCode
                        ' Por_RE takes the rate's Recargo only when the supplier has equivalence
                        ' surcharge; otherwise it is 0.
                        If hasRecargo = True Then
                            lineRow.Por_RE = recargoPercent
                        Else
                            lineRow.Por_RE = 0
                        End If
                        TryParseRenverel(fields(7), parsedValue)
                        parsedValue = FUdsAlmacen(parsedValue)
                        lineRow.Uds_Regaladas = parsedValue
                        lineRow.Coeficiente = 1
                        lineRow.Indice_Coeficiente = 1
                        TryParseRenverel(fields(8), parsedValue)
                        parsedValue = FPrecio(parsedValue)
                        ' The sale price is not stored on the line. It is kept in salePrices under
                        ' the line number so the S step can compare it with the article's PVP1.
                        salePrices(System.Convert.ToInt32(lineCount)) = parsedValue
                        TryParseRenverel(fields(9), parsedValue)
                        lineRow.Cod_Almacen = parsedValue
                        ' Every line copies its date and supplier from the current header.
                        lineRow.Fecha = albaran.Cabecera.Fecha_Albaran
                        lineRow.Cod_Proveedor = albaran.Cabecera.Cod_Proveedor
                        albaran.Lin(1).Rows.Add(lineRow)

                        ' Actualización de precios
                        If checkUpcChange = True AndAlso priceDifferences IsNot Nothing Then

                            If article.Leer(lineRow.Cod_Articulo) = False Then
                                ' An article that cannot be read is listed with its series, note
                                ' code, line and article code.
                                priceDifferences = priceDifferences & String.Format(Traducs.Traducs.Traduc(14869) & vbCrLf, lineRow.Serie_Albaran, lineRow.Codigo, lineRow.Linea, lineRow.Cod_Articulo)
                            Else
                                currentUpc = article.Article.UPC

                                ' The net price is the price less the discount percent, then
                                ' passed through FPrecioAlmacen. For example, price 10 with
                                ' discount 15 gives 10 - 1.5 = 8.5. Any difference from the
                                ' article's UPC appends a message plus a "%= net" line.
                                netPrice = price - (price * (discount / 100))
                                netPrice = FPrecioAlmacen(netPrice)

                                If currentUpc <> netPrice Then
                                    priceDifferences = priceDifferences & String.Format(Traducs.Traducs.Traduc(14870), lineRow.Serie_Albaran, lineRow.Codigo, lineRow.Linea, lineRow.Cod_Articulo, currentUpc, price, discount)
                                    priceDifferences = priceDifferences & String.Format("%= {0}" & vbCrLf, netPrice)
                                End If
                            End If

                        End If
                    Case "S"
                        ' Grabación de la Cabecera
                        If headerError = False Then
                            ' Maintenance errors are checked before saving; if any exist, they are
                            ' logged and the note is not saved.
                            errorList = albaran.RapportErroresMantenimiento
                            If errorList <> "" Then
                                If writeRapport Then
                                    EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(13832), errorList))
                                End If
                                headerError = True
                            Else
                                If albaran.Grabar(False, True, True, True) = False Then
                                    If writeRapport Then
                                        EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(7785), lineNumber + 1, lines(lineNumber)))
                                    End If
                                    headerError = True
                                Else
                                    ' El Albarán se ha podido grabar correctamente.
                                    Select Case updateType
                                        Case 1 ' No actualizar
                                        Case 2, 3
                                            ' Hacemos el recorrido de todos los artículos para ver cuales no coinciden con el Sistema
                                            ' para su Actualización posterior.
                                            If updatePrices = True Then
                                                ReDim priceRecords(0)
                                            End If
                                            ' For update types 2 and 3, each line of the saved
                                            ' note compares the file's sale price with the
                                            ' article's PVP1. Type 2 applies every difference;
                                            ' type 3 asks per article when askConfirmation is set,
                                            ' and otherwise applies it. Articles that cannot be
                                            ' read are skipped.
                                            For Each lineRow In albaran.Lin(1).Select
                                                newPvp = salePrices(System.Convert.ToInt32(lineRow.Linea))
                                                articleCode = lineRow.Cod_Articulo
                                                If article.Leer(articleCode) = True Then
                                                    If article.Article.PVP1 <> newPvp Then
                                                        ' Existe diferencia, actualización
                                                        If updateType = 3 Then
                                                            ' Buscar permiso de actualización
                                                            If askConfirmation = True Then
                                                                confirmAnswer = zInterCU.MessageBoxRENVEREL(String.Format(Traducs.Traducs.Traduc(7786), articleCode, article.Article.Descripcion, article.Article.PVP1, newPvp) & Traducs.Traducs.Traduc(7787), Traducs.Traducs.Traduc(7789), MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2, zMsgBox.EstiloBasico.Medio, 0, False)
                                                            Else
                                                                confirmAnswer = DialogResult.Yes
                                                            End If
                                                        Else
                                                            confirmAnswer = DialogResult.Yes
                                                        End If
                                                        If confirmAnswer = DialogResult.Yes Then
                                                            ' PVP1 is replaced, margins are recalculated only
                                                            ' when useUdSup is set, and the article is saved
                                                            ' before its other prices are copied below.
                                                            article.Article.PVP1 = newPvp
                                                            If useUdSup = True Then
                                                                article.Act_Calculo_Márgenes(1)
                                                            End If
                                                            article.Grabar(False, True, True, True)
                                                            ' When the user answered Yes at the start, each
                                                            ' updated article is recorded at the index of its
                                                            ' line number, with PVP2 to PVP5 as they stand after
                                                            ' the save.
                                                            If updatePrices = True Then
                                                                ' Guardar por si queremos hacer la actualización
                                                                lineIndex = System.Convert.ToInt32(lineRow.Linea)
                                                                ReDim Preserve priceRecords(lineIndex)
                                                                priceRecords(lineIndex) = New PriceUpdater2.PriceRecord
                                                                priceRecords(lineIndex).wC_Articulo = articleCode
                                                                priceRecords(lineIndex).wNuevoPVP_1 = newPvp
                                                                priceRecords(lineIndex).wNuevoPVP_2 = article.Article.PVP2
                                                                priceRecords(lineIndex).wNuevoPVP_3 = article.Article.PVP3
                                                                priceRecords(lineIndex).wNuevoPVP_4 = article.Article.PVP4
                                                                priceRecords(lineIndex).wNuevoPVP_5 = article.Article.PVP5
                                                            End If
                                                        End If
                                                    End If
                                                End If
                                            Next lineRow
                                            If updatePrices = True Then
                                                ' The collected records are handed over once per
                                                ' saved note.
                                                albaran.ProcesarPreciosModificados(priceRecords, Nothing, Nothing)
                                            End If
                                        Case 4
                                            ' Type 4 leaves the whole price update to
                                            ' UpdateArticlePrices, passing the start answer, the
                                            ' confirmation option and the margin option.
                                            albaran.UpdateArticlePrices(updatePrices, True, askConfirmation, useUdSup)
                                    End Select
                                End If
                            End If
                        End If
                End Select
            Next lineNumber
            ' headerError reflects only the last block, so albaranNumber is cleared (0 for
            ' Decimal) only when that final note failed. Notes saved earlier in the file remain
            ' saved.
            If headerError = True Then albaranNumber = Nothing
        End If
    End Sub

#End Region

End Class
