' Builds a per-article profit summary from stored sales lines, and checks and imports article
' value lines from text files. BuildProfitTable reads sales lines for a date range and one or
' several terminals. It keeps the articles whose family or sales department falls in a range, and
' accumulates units, sales and costs per article and sale type into the caller's table before
' computing margins. ImportLinesFromFile checks a fixed-width, separated or one-field-per-line
' file in two passes: the first checks structure and stops if any line fails, the second checks
' each record and adds only fully valid ones through AddValueRow, logging problems through
' WriteLogLine. File codes are resolved by ResolveArticleCode, which FindArticleByLot also falls
' back on after looking for size and colour codes.
Imports CapaDatos
Imports CapaDatos_Stocks
Imports CapaUtil
Imports Traducs

Partial Public Class StockSummaryBuilder

    'RESUMEN DE VENTAS POR FAMILIAS O DEPARTAMENTOS
    Public Shared Sub BuildProfitTable(ByVal profitTable As DsStock.DTBeneficiosDataTable, ByVal dateFrom As Date, ByVal dateTo As Date, ByVal terminalFrom As Decimal, _
                           ByVal terminalTo As Decimal, ByVal selectorFrom As Decimal, ByVal selectorTo As Decimal, ByVal groupBy As Integer, _
                           Optional ByVal terminalMode As Integer = 1)

        '---------------------------------------------------------------------------
        'PARAMETROS
        'groupBy -> 1 Familia 2 Departamento
        Dim profitRow As DsStock.DTBeneficiosRow

        ' Filled once per terminal range in the loop below, then walked as a whole to build the
        ' profit rows.
        Dim salesLines As New DsResumenVentas.ResumenVentas_LineasDataTable
        Dim salesLine As DsResumenVentas.ResumenVentas_LineasRow

        ' Reused for every sales line; only its row count after each Fill matters, as a sign that
        ' the line has sublines.
        Dim subLines As New DsResumenVentas.ResumenVentas_SublineasDataTable

        ' Both arrays are used from index 1, so element 0 stays unused and the upper bound equals
        ' the number of terminal ranges to query.
        Dim terminalsFrom() As Decimal
        Dim terminalsTo() As Decimal
        Dim index As Integer
        Dim fieldList As String
        Dim tableName As String
        Dim filter As String

        Dim linesAdapter As New CapaUtil.zTableAdapter
        Dim subLinesAdapter As New CapaUtil.zTableAdapter
        Dim lookupAdapter As New CapaUtil.zTableAdapter

        Dim articleCode As Decimal
        Dim saleType As Decimal
        Dim typeIndex As Integer

        ' Indexed directly by the numeric sale type; slots 1 to 6 and 9 are filled below, and 9 is
        ' the type forced on lines that have sublines.
        Dim typeNames(9) As String
        Dim description As String

        ' One instance is reused for every sales line; each successful Leer loads that article
        ' into article.Article, which the filters and descriptions below read.
        Dim article As New ArticuloMantenimiento(False, False, False, False, False, False, False, False, False, False, False)

        'FAMILIAS
        Dim families As New DsFamilias.FamiliasDataTable
        Dim familyRow As DsFamilias.FamiliasRow
        'DEPARTAMENTOS
        Dim departments As New DsDepartamentos.DepartamentosDataTable
        Dim departmentRow As DsDepartamentos.DepartamentosRow

        '--------LOGICA

        'seleccion de familias/deptos
        Select Case groupBy
            ' Only the lookup table matching groupBy is loaded, because only that one is searched
            ' later to fill NombreSelector.
            Case 1
                lookupAdapter.Fill(families, "*", "Familias", "", "", False, True, "")
            Case 2
                lookupAdapter.Fill(departments, "*", "Departamentos", "", "", False, True, "")
        End Select

        'rellenar los tipos de venta
        typeNames(1) = Traducs.Traducs.Traduc(8745)
        ' Slot 9 names the type given to lines with sublines (free, compound or commercial
        ' supplements), not a type stored in the sales line.
        typeNames(9) = Traducs.Traducs.Traduc(8746)
        typeNames(2) = Traducs.Traducs.Traduc(8747)
        typeNames(3) = Traducs.Traducs.Traduc(8748)
        typeNames(4) = Traducs.Traducs.Traduc(8749)
        typeNames(5) = Traducs.Traducs.Traduc(15297)
        typeNames(6) = Traducs.Traducs.Traduc(15224).ToUpper

        'terminales entre las que se busca
        If terminalMode = 1 Then 'una sola terminal
            ' ReDim (1) gives elements 0 and 1; only element 1 is used, so the query loop runs
            ' once with the whole terminalFrom..terminalTo range.
            ReDim terminalsFrom(1) : ReDim terminalsTo(1)
            terminalsFrom(1) = terminalFrom : terminalsTo(1) = terminalTo
        Else
            ' Terminal groups: each terminal of the groups terminalFrom to terminalTo is queried.
            Dim groupTerminals As List(Of Decimal) = TerminalMaintenanceValidator.ObtenerTerminales("'G'", terminalFrom, terminalTo)
            ' Each terminal of the selected groups becomes its own single-terminal range, e.g.
            ' group terminals 3 and 7 give ranges 3..3 and 7..7, queried one after the other.
            ReDim terminalsFrom(groupTerminals.Count) : ReDim terminalsTo(groupTerminals.Count)
            For index = 1 To groupTerminals.Count
                terminalsFrom(index) = groupTerminals(index - 1) : terminalsTo(index) = groupTerminals(index - 1)
            Next
        End If
        ' One query per range; the date filter is the same each time, and only the terminal bounds
        ' change.
        For index = 1 To terminalsFrom.GetUpperBound(0)
            fieldList = "*"
            tableName = "ResumenVentas_Lineas"
            ' The filter reads as a date-between condition AND Terminal >= from AND Terminal <=
            ' to, with both bounds inclusive.
            filter = CapaUtil.zSQL.FechaEntre("Fecha", dateFrom, dateTo)
            filter &= " AND "
            filter &= "Terminal >= " & CStr(terminalsFrom(index)) & " AND Terminal <= " & CStr(terminalsTo(index))
            linesAdapter.Fill(salesLines, fieldList, tableName, filter, "", False, False, "")
        Next

        ' Select() with no arguments returns every row, so each loaded sales line is processed
        ' once.
        For Each salesLine In salesLines.Select

            articleCode = salesLine.Cod_Articulo
            saleType = salesLine.Tipo

            'comprobar que el articulo es de las familias seleccionadas
            If article.Leer(articleCode) Then

                ' Lines whose article Leer cannot load are skipped entirely and never reach the
                ' profit table.
                description = article.Article.Descripcion

                If groupBy = 1 Then
                    ' The selector range is inclusive: with selectorFrom 10 and selectorTo 20,
                    ' family 20 is kept and family 21 is skipped.
                    If article.Article.CodFamilia < selectorFrom Or article.Article.CodFamilia > selectorTo Then Continue For
                End If

                If groupBy = 2 Then
                    If article.Article.Cod_Depto_Venta < selectorFrom Or article.Article.Cod_Depto_Venta > selectorTo Then Continue For
                End If

                'comprobar que no hay sublíneas para el artículo navegando pr la BD
                'esta tabla sólo se rellena con suplementos libres, compuestos y comerciales
                fieldList = "*"
                ' Looks for sublines of this exact line, matched by date, terminal, article and
                ' line number, to tell supplement sales apart from plain sales.
                tableName = "ResumenVentas_Sublineas"
                filter = CapaUtil.zSQL.FechaIgual("Fecha", salesLine.Fecha)
                filter &= " AND "
                filter &= "Terminal = " & CStr(salesLine.Terminal)
                filter &= " AND "
                filter &= "Cod_Articulo = " & CStr(salesLine.Cod_Articulo)
                filter &= " AND "
                filter &= "Linea = " & CStr(salesLine.Linea)
                subLinesAdapter.Fill(subLines, fieldList, tableName, filter, "", False, True, "")
                ' Any subline overrides the stored type, e.g. a line stored as type 1 that has two
                ' sublines is counted as type 9.
                If subLines.Rows.Count > 0 Then saleType = 9 'puede que sea un suplemento libre, compuesto o comercial

                ' Integer copy of the sale type, used only to pick the type name.
                typeIndex = saleType

                ' The profit row key is article plus type, so an article sold both plainly and
                ' with supplements gets two separate rows.
                profitRow = profitTable.FindByCodArtTipoNum(articleCode, saleType)

                ' The first line of an article and type creates the row with its descriptive
                ' fields; later lines only add to its totals.
                If profitRow Is Nothing Then

                    profitRow = profitTable.NewDTBeneficiosRow

                    profitRow.CodArt = articleCode
                    profitRow.TipoNum = saleType
                    profitRow.TipoAlfa = typeNames(typeIndex)

                    'OJO también se usa para suplementos libres, compuestos y comerciales
                    If saleType = 9 Then
                        ' The type 9 suffix and the type 2 prefix are applied only when the row is
                        ' created, so each row's description is decorated once.
                        description = description & Traducs.Traducs.Traduc(8750)
                    End If

                    If saleType = 2 Then
                        description = Traducs.Traducs.Traduc(8751) & description
                    End If

                    profitRow.Descripcion = description
                    profitRow.Uds = salesLine.Uds
                    ' Sales and both costs include the supplement amounts carried on the line, so
                    ' margins cover the line together with its supplements.
                    profitRow.ImpVenta = salesLine.Total + salesLine.Total_PVP_Suplementos
                    profitRow.CostePMC = salesLine.Coste_PMC + salesLine.Coste_PMC_Suplementos
                    profitRow.CosteUPC = salesLine.Coste_UPC + salesLine.Coste_UPC_Suplementos

                    ' Selector keeps the family or department code for grouping; its name is empty
                    ' when the code is not in the lookup table loaded above.
                    Select Case groupBy
                        Case 1
                            profitRow.Selector = article.Article.CodFamilia
                            familyRow = families.FindByCodigo(article.Article.CodFamilia)
                            If Not familyRow Is Nothing Then
                                profitRow.NombreSelector = familyRow.Descripcion
                            Else
                                profitRow.NombreSelector = ""
                            End If
                        Case 2
                            profitRow.Selector = article.Article.Cod_Depto_Venta
                            departmentRow = departments.FindByCodigo(article.Article.Cod_Depto_Venta)
                            If Not departmentRow Is Nothing Then
                                profitRow.NombreSelector = departmentRow.Descripcion
                            Else
                                profitRow.NombreSelector = ""
                            End If
                    End Select

                    ' The row becomes findable by FindByCodArtTipoNum only once it is added, so
                    ' later lines of the same article and type reach the accumulate branch.
                    profitTable.AddDTBeneficiosRow(profitRow)

                Else
                    ' Accumulates only the amounts; description, type name and selector stay as
                    ' set by the first line.
                    With profitRow
                        .Uds += salesLine.Uds
                        .ImpVenta += salesLine.Total + salesLine.Total_PVP_Suplementos
                        .CostePMC += salesLine.Coste_PMC + salesLine.Coste_PMC_Suplementos
                        .CosteUPC += salesLine.Coste_UPC + salesLine.Coste_UPC_Suplementos
                    End With
                End If

            End If

        Next

        'TOTALES
        For Each profitRow In profitTable.Select()
            ' Runs over every row of profitTable, including rows the caller put in before this
            ' call, since the table is the caller's.
            profitRow.BeneficioPMC = profitRow.ImpVenta - profitRow.CostePMC
            profitRow.BeneficioUPC = profitRow.ImpVenta - profitRow.CosteUPC

            If profitRow.ImpVenta <> 0 Then
                ' Margin as a percentage of sales, e.g. ImpVenta 200 and CostePMC 150 give (1 -
                ' 0.75) * 100 = 25.
                profitRow.PorBenePMC = (1 - (profitRow.CostePMC / profitRow.ImpVenta)) * 100
                profitRow.PorBeneUPC = (1 - (profitRow.CosteUPC / profitRow.ImpVenta)) * 100
            Else
                ' Rows with no sales get 0 percent instead of dividing by zero.
                profitRow.PorBenePMC = 0
                profitRow.PorBeneUPC = 0
            End If
        Next

    End Sub

    'revisa los articulos del archivo para ver si todos los datos estan bien
    Public Shared Sub ImportLinesFromFile(ByRef hasErrors As Boolean, ByVal valuesTable As DsStock.DTLisValDataTable, ByVal importType As Integer, ByVal fileFormat As Integer, ByVal inputFile As String, ByVal afterImport As Integer, _
                           ByVal writeLog As Boolean, ByRef errorMessage As String, _
                           Optional ByVal logFile As String = "", _
                           Optional ByVal position1 As Integer = 0, Optional ByVal position2 As Integer = 0, Optional ByVal position3 As Integer = 0, _
                           Optional ByVal position4 As Integer = 0, Optional ByVal position5 As Integer = 0, Optional ByVal position6 As Integer = 0, _
                           Optional ByVal separator As String = "", Optional ByVal linesPerRecord As Integer = 0, Optional ByVal conversionValue As Decimal = 0, Optional ByRef hasWarnings As Boolean = False)

        'hasErrors: devuelve True si un valor determinado no es valido
        'importType: tipo de importacion (1 a 9), con 4 se lee un segundo valor
        'fileFormat: 1 = Longitud fija,2 = Campos separados,3 = Un campo por linea
        'inputFile: archivo de entrada
        'afterImport: 1 = Nada,2 = Borrar,3 = Cambiar nombre
        'writeLog: escribir los errores en el archivo de registro
        'errorMessage: error
        'hasWarnings: avisos

        Dim maxStart As Integer
        ' maxEnd is the rightmost end position of any fixed-width field; each line must be at
        ' least that long. maxStart is tracked alongside it.
        Dim maxEnd As Integer

        '-----------------------------
        Dim codeStart As Integer
        ' Fixed-width positions are 1-based and inclusive at both ends.
        Dim codeEnd As Integer
        Dim valueStart As Integer
        Dim valueEnd As Integer
        Dim extraStart As Integer

        Dim extraEnd As Integer
        ' Column numbers for separated files are 1-based; minColumns is the highest of them, and
        ' each line must have at least that many fields.
        Dim codeColumn As Integer
        Dim valueColumn As Integer
        Dim minColumns As Integer

        Dim extraColumn As Integer
        ' Offsets are 1-based line positions inside one record of linesPerRecord lines.
        Dim codeOffset As Integer
        Dim valueOffset As Integer

        Dim extraOffset As Integer

        '-----------------------------

        Dim filePath As String
        Dim fileText As String
        Dim lines As String()
        Dim fields As String()
        Dim lineCount As Integer

        Dim codeText As String
        Dim articleCode As String
        ' Last code read correctly, put in the bad-code message so the user can find the failing
        ' line in the file.
        Dim lastCode As String
        Dim valueText As String
        Dim extraText As String

        Dim line As String

        ' These five flags are reset for each record, and a row is added only when all of them are
        ' still True.
        Dim codeOk As Boolean
        Dim valueOk As Boolean
        Dim valueValid As Boolean
        Dim extraOk As Boolean
        Dim extraValid As Boolean

        Dim logPath As String

        Dim lineIndex As Integer

        Dim amount As Decimal
        Dim extraAmount As Decimal
        Dim codeNumber As Decimal
        Dim foundValue As Decimal
        Dim message As String

        ' Cleared first, so the caller sees a message only when this call sets one.
        errorMessage = ""

        ' Parameter checks return with hasErrors set but without a message or log entry.
        If importType < 1 Or importType > 9 Then
            hasErrors = True
            Exit Sub
        End If

        If fileFormat < 1 Or fileFormat > 3 Then
            hasErrors = True
            Exit Sub
        End If

        If inputFile.Trim = "" Then
            hasErrors = True
            Exit Sub
        End If
        ' A log path is required only when logging is asked for.
        If writeLog = True Then
            If logFile.Trim = "" Then
                hasErrors = True
                Exit Sub
            End If
        End If

        Dim messageText As String

        filePath = inputFile.Trim
        logPath = logFile.Trim

        'el archivo no existe
        If My.Computer.FileSystem.FileExists(filePath) = False Then
            ' For a missing file, the message goes to errorMessage (only when writeLog is True),
            ' not to the log file.
            hasErrors = True
            If writeLog = True Then
                messageText = String.Format(Traducs.Traducs.Traduc(8752), filePath)
                errorMessage = messageText
                Exit Sub
            Else
                Exit Sub
            End If
        End If

        'comprobar los tamanyos de los archivos
        Select Case fileFormat
            Case 1
                ' Example: position1 = 1 and position2 = 6 take the code from characters 1 to 6 of
                ' the line.
                codeStart = position1
                codeEnd = position2
                valueStart = position3
                valueEnd = position4

                maxStart = codeStart
                maxEnd = codeEnd
                If valueStart > maxStart Then maxStart = valueStart
                If valueEnd > maxEnd Then maxEnd = valueEnd

                ' Only import type 4 reads a second value, so only then does its field count
                ' toward the line length check.
                If importType = 4 Then
                    extraStart = position5
                    extraEnd = position6
                    If extraStart > maxStart Then maxStart = extraStart
                    If extraEnd > maxEnd Then maxEnd = extraEnd
                End If

            Case 2
                codeColumn = position1
                valueColumn = position2
                ' Example: code in column 2 and value in column 5 give minColumns 5, so a line
                ' with 4 fields fails the structure check.
                If codeColumn >= valueColumn Then
                    minColumns = codeColumn
                Else
                    minColumns = valueColumn
                End If
                If importType = 4 Then
                    extraColumn = position3
                    If extraColumn > minColumns Then minColumns = extraColumn
                End If

            Case 3
                ' Only offsets are set here; the record size comes from linesPerRecord.
                codeOffset = position1
                valueOffset = position2
                If importType = 4 Then
                    extraOffset = position3
                End If

        End Select

        ' The whole file is read into memory at once and then split into lines for each format.
        fileText = My.Computer.FileSystem.ReadAllText(filePath)

        Select Case fileFormat

            Case 1 'longitud fija

                ' Splits on CRLF and drops empty lines, so the line numbers in messages count
                ' non-empty lines only.
                lines = fileText.Split({vbCrLf}, StringSplitOptions.RemoveEmptyEntries)

                'revisar los tamaños de los campos
                For lineIndex = 0 To lines.GetUpperBound(0)
                    line = lines(lineIndex)
                    If line.Length < maxEnd Then
                        hasErrors = True
                        hasWarnings = True
                        If writeLog = True Then
                            messageText = String.Format(Traducs.Traducs.Traduc(8753), lineIndex + 1, line)
                            WriteLogLine(logPath, messageText)
                        End If
                    End If

                Next

                ' Leaves before the value pass and before the after-import action, so the file is
                ' neither deleted nor renamed.
                If hasErrors = True Then Exit Sub

                lastCode = "" 'numero de articulo anterior

                'ir fila a fila
                For lineIndex = 0 To lines.GetUpperBound(0)
                    line = lines(lineIndex)

                    codeOk = True
                    valueOk = True
                    valueValid = True
                    extraOk = True
                    extraValid = True

                    ' Substring takes a 0-based start and a length: positions 3 to 8 give
                    ' Substring(2, 6).
                    codeText = line.Substring(codeStart - 1, codeEnd - codeStart + 1)
                    codeText = codeText.Trim
                    ' Leading zeros are stripped only from all-digit codes: "000123" becomes "123"
                    ' and "A0012" stays as it is; "000" becomes "", which then fails as an empty
                    ' code.
                    If IsNumericCode(codeText) Then codeText = codeText.TrimStart("0"c)

                    ' conversionValue is passed as the supplier code used to match alternative
                    ' codes.
                    articleCode = ResolveArticleCode(codeText, conversionValue, foundValue)

                    'si el valor( tipo num.articulo) es vacio
                    If articleCode = "" Then
                        ' A bad code does not stop the record: its value fields are still checked
                        ' and logged, but the record is not added.
                        codeOk = False
                        hasErrors = True
                        hasWarnings = True
                        If writeLog = True Then
                            messageText = String.Format(Traducs.Traducs.Traduc(8754), lineIndex + 1, line, lastCode)
                            WriteLogLine(logPath, messageText)
                        End If
                    Else
                        ' lastCode moves forward only on codes that resolve, so a run of bad lines
                        ' all report the same last good code.
                        lastCode = codeText
                        ' The numeric article code is parsed from the resolved code text, not from
                        ' the text read from the file.
                        CapaUtil.zDecimales.TryParseRenverel(articleCode, codeNumber)
                    End If

                    valueText = line.Substring(valueStart - 1, valueEnd - valueStart + 1)
                    valueText = valueText.Trim
                    valueOk = zDecimales.TryParseRenverel(valueText, amount)

                    'si no es un decimal
                    If valueOk = False Then
                        ' A value that does not parse flags both hasErrors and hasWarnings, and
                        ' processing goes on with the next fields and records.
                        hasErrors = True
                        hasWarnings = True
                        If writeLog = True Then
                            message = ""
                            ' Import type 2 gets its own message text; the other types share one.
                            Select Case importType
                                Case 1, 3, 4, 5, 6, 7, 8, 9
                                    message = String.Format(Traducs.Traducs.Traduc(8755), lineIndex + 1, line)
                                Case 2
                                    message = String.Format(Traducs.Traducs.Traduc(8756), lineIndex + 1, line)
                            End Select
                            WriteLogLine(logPath, message)
                        End If
                    Else
                        ' Text that parses can still be refused by its written form: "1.234,50"
                        ' has two separators, so CheckNumberFormat returns it and the record is
                        ' dropped.
                        If CheckNumberFormat(valueText) <> "" Then
                            hasErrors = True
                            valueValid = False
                            hasWarnings = True
                            If writeLog = True Then
                                message = ""
                                Select Case importType
                                    Case 1, 3, 4, 5, 6, 7, 8, 9
                                        message = String.Format(Traducs.Traducs.Traduc(8757), lineIndex + 1, line)
                                    Case 2
                                        message = String.Format(Traducs.Traducs.Traduc(8758), lineIndex + 1, line)
                                End Select
                                WriteLogLine(logPath, message)
                            End If
                        End If
                    End If

                    ' The second value is read and checked the same way as the first, and only for
                    ' import type 4.
                    If importType = 4 Then
                        extraText = line.Substring(extraStart - 1, extraEnd - extraStart + 1)
                        extraText = extraText.Trim
                        extraOk = zDecimales.TryParseRenverel(extraText, extraAmount)

                        If extraOk = False Then
                            hasErrors = True
                            hasWarnings = True
                            If writeLog = True Then
                                message = String.Format(Traducs.Traducs.Traduc(8759), lineIndex + 1, line)
                                WriteLogLine(logPath, message)
                            End If
                        Else
                            If CheckNumberFormat(extraText) <> "" Then
                                hasErrors = True
                                extraValid = False
                                hasWarnings = True
                                If writeLog = True Then
                                    message = String.Format(Traducs.Traducs.Traduc(8760), lineIndex + 1, line)
                                    WriteLogLine(logPath, message)
                                End If
                            End If
                        End If
                    End If

                    ' Only records that passed every check are added; failed records have already
                    ' been logged, and the loop goes on.
                    If codeOk = True And valueOk = True And extraOk = True And valueValid = True And extraValid = True Then 'conversiones
                        AddValueRow(valuesTable, importType, codeNumber, amount, extraAmount)
                    End If

                Next

            Case 2 'campos separados

                lines = fileText.Split({vbCrLf}, StringSplitOptions.RemoveEmptyEntries)
                For lineIndex = 0 To lines.GetUpperBound(0)
                    line = lines(lineIndex)
                    ' The same separator split is used in both passes, so the column check here
                    ' matches the fields read below.
                    fields = Split(line, separator)
                    ' Example: minColumns 3 and a line "A;1" split on ";" give 2 fields, so the
                    ' line is logged and the file is rejected after this pass.
                    If (fields.GetUpperBound(0) + 1) < minColumns Then
                        hasErrors = True
                        hasWarnings = True
                        If writeLog = True Then
                            messageText = String.Format(Traducs.Traducs.Traduc(8761), lineIndex + 1, line)
                            WriteLogLine(logPath, messageText)
                        End If
                    End If
                Next

                ' As with fixed-width files, a structure error ends the call before any row is
                ' added or the file is touched.
                If hasErrors = True Then Exit Sub

                lastCode = ""
                For lineIndex = 0 To lines.GetUpperBound(0)
                    line = lines(lineIndex)
                    fields = Split(line, separator)

                    codeOk = True
                    valueOk = True
                    valueValid = True
                    extraOk = True
                    extraValid = True

                    ' Column numbers are 1-based, so column 1 is fields(0).
                    codeText = fields(codeColumn - 1)
                    codeText = codeText.Trim
                    If IsNumericCode(codeText) Then codeText = codeText.TrimStart("0"c)

                    articleCode = ResolveArticleCode(codeText, conversionValue, foundValue)

                    If articleCode = "" Then
                        codeOk = False
                        hasErrors = True
                        hasWarnings = True
                        If writeLog = True Then
                            messageText = String.Format(Traducs.Traducs.Traduc(8754), lineIndex + 1, line, lastCode)
                            WriteLogLine(logPath, messageText)
                        End If
                    Else
                        lastCode = codeText
                        CapaUtil.zDecimales.TryParseRenverel(articleCode, codeNumber)
                    End If

                    valueText = fields(valueColumn - 1)
                    valueText = valueText.Trim

                    valueOk = zDecimales.TryParseRenverel(valueText, amount)

                    If valueOk = False Then
                        hasErrors = True
                        hasWarnings = True
                        If writeLog = True Then
                            message = ""
                            Select Case importType
                                Case 1, 3, 4, 5, 6, 7, 8, 9
                                    message = String.Format(Traducs.Traducs.Traduc(8755), lineIndex + 1, line)
                                Case 2
                                    message = String.Format(Traducs.Traducs.Traduc(8756), lineIndex + 1, line)
                            End Select
                            WriteLogLine(logPath, message)
                        End If
                    Else
                        If CheckNumberFormat(valueText) <> "" Then
                            hasErrors = True
                            valueValid = False
                            hasWarnings = True
                            If writeLog = True Then
                                message = ""
                                Select Case importType
                                    Case 1, 3, 4, 5, 6, 7, 8, 9
                                        message = String.Format(Traducs.Traducs.Traduc(8757), lineIndex + 1, line)
                                    Case 2
                                        message = String.Format(Traducs.Traducs.Traduc(8758), lineIndex + 1, line)
                                End Select
                                WriteLogLine(logPath, message)
                            End If
                        End If
                    End If

                    If importType = 4 Then
                        extraText = fields(extraColumn - 1)
                        extraText = extraText.Trim

                        extraOk = zDecimales.TryParseRenverel(extraText, extraAmount)
                        If extraOk = False Then
                            hasErrors = True
                            hasWarnings = True
                            If writeLog = True Then
                                message = String.Format(Traducs.Traducs.Traduc(8759), lineIndex + 1, line)
                                WriteLogLine(logPath, message)
                            End If
                        Else
                            If CheckNumberFormat(extraText) <> "" Then
                                hasErrors = True
                                extraValid = False
                                hasWarnings = True
                                If writeLog = True Then
                                    message = String.Format(Traducs.Traducs.Traduc(8760), lineIndex + 1, line)
                                    WriteLogLine(logPath, message)
                                End If
                            End If
                        End If
                    End If

                    If codeOk = True And valueOk = True And valueValid = True And extraOk = True And extraValid = True Then 'conversiones
                        AddValueRow(valuesTable, importType, codeNumber, amount, extraAmount)
                    End If

                Next

            Case 3 'un campo por linea

                ' Empty lines are kept, because each field is found by its position within the
                ' record, so a blank line still fills its slot.
                lines = fileText.Split({vbCrLf}, StringSplitOptions.None)
                ' A trailing CRLF leaves one empty last element, which is counted in lineCount.
                lineCount = lines.GetUpperBound(0) + 1

                ' The number of lines must be an exact multiple of the record size, e.g. 9 lines
                ' with 3 per record pass and 10 fail.
                If lineCount Mod linesPerRecord <> 0 Then
                    hasErrors = True
                    hasWarnings = True
                    If writeLog = True Then
                        messageText = Traducs.Traducs.Traduc(8762)
                        WriteLogLine(logPath, messageText)
                    End If
                End If

                If hasErrors = True Then Exit Sub

                ' lineIndex is the first line of each record: 0, 3, 6 for records of 3 lines.
                For lineIndex = 0 To lines.GetUpperBound(0) Step linesPerRecord

                    codeOk = True
                    valueOk = True
                    valueValid = True
                    extraOk = True
                    extraValid = True

                    ' Example: a record starting at index 3 with codeOffset 2 takes its code from
                    ' lines(4), the file's fifth line.
                    codeText = lines(lineIndex + codeOffset - 1)
                    codeText = codeText.Trim

                    If IsNumericCode(codeText) Then codeText = codeText.TrimStart("0"c)

                    articleCode = ResolveArticleCode(codeText, conversionValue, foundValue)

                    If articleCode = "" Then
                        codeOk = False
                        hasErrors = True
                        hasWarnings = True
                        If writeLog = True Then
                            ' Messages in this format give the record's first line number rather
                            ' than the line text.
                            messageText = String.Format(Traducs.Traducs.Traduc(8763), lineIndex + 1)
                            WriteLogLine(logPath, messageText)
                        End If
                    Else
                        CapaUtil.zDecimales.TryParseRenverel(articleCode, codeNumber)
                    End If

                    valueText = lines(lineIndex + valueOffset - 1)
                    valueText = valueText.Trim

                    valueOk = zDecimales.TryParseRenverel(valueText, amount)
                    If valueOk = False Then
                        hasErrors = True
                        hasWarnings = True
                        If writeLog = True Then
                            message = ""
                            Select Case importType
                                Case 1, 3, 4, 5, 6, 7, 8, 9
                                    message = String.Format(Traducs.Traducs.Traduc(8764), lineIndex + 1)
                                Case 2
                                    message = String.Format(Traducs.Traducs.Traduc(8765), lineIndex + 1)
                            End Select
                            WriteLogLine(logPath, message)
                        End If
                    Else
                        If CheckNumberFormat(valueText) <> "" Then
                            hasErrors = True
                            valueValid = False
                            hasWarnings = True
                            If writeLog = True Then
                                message = ""
                                Select Case importType
                                    Case 1, 3, 4, 5, 6, 7, 8, 9
                                        message = String.Format(Traducs.Traducs.Traduc(8766), lineIndex + 1)
                                    Case 2
                                        message = String.Format(Traducs.Traducs.Traduc(8767), lineIndex + 1)
                                End Select
                                WriteLogLine(logPath, message)
                            End If
                        End If
                    End If

                    If importType = 4 Then
                        extraText = lines(lineIndex + extraOffset - 1)
                        extraText = extraText.Trim
                        extraOk = zDecimales.TryParseRenverel(extraText, extraAmount)
                        If extraOk = False Then
                            hasErrors = True
                            hasWarnings = True
                            If writeLog = True Then
                                message = String.Format(Traducs.Traducs.Traduc(8768), lineIndex + 1)
                                WriteLogLine(logPath, message)
                            End If
                        Else
                            If CheckNumberFormat(extraText) <> "" Then
                                hasErrors = True
                                extraValid = False
                                hasWarnings = True
                                If writeLog = True Then
                                    message = String.Format(Traducs.Traducs.Traduc(8769), lineIndex + 1)
                                    WriteLogLine(logPath, message)
                                End If
                            End If
                        End If
                    End If

                    If codeOk = True And valueOk = True And valueValid = True And extraOk = True And extraValid = True Then 'conversiones
                        AddValueRow(valuesTable, importType, codeNumber, amount, extraAmount)
                    End If

                Next

        End Select

        ' Runs whenever the structure checks passed, even if some records failed their value
        ' checks and were not added.
        Select Case afterImport
            Case 1 'No hacer nada

            Case 2 'Borrar archivo
                Try
                    ' A failed delete sets hasErrors and writes the exception message to the log
                    ' path.
                    My.Computer.FileSystem.DeleteFile(filePath)
                Catch deleteError As Exception
                    hasErrors = True
                    WriteLogLine(logPath, deleteError.Message)
                End Try

            Case 3 'Cambiar nombre
                ' The new name is "F", the current time as yyyyMMdd-HHmmss, "-" and the original
                ' name, in the same folder, so repeated imports of a file with the same name do
                ' not collide within a second.
                Dim prefix As String = "F" & Now.ToString("yyyyMMdd-HHmmss") & "-"
                Dim fileName As String = My.Computer.FileSystem.GetName(filePath)
                Dim newName As String = prefix & fileName
                Dim targetPath As String = System.IO.Path.Combine(System.IO.Path.GetDirectoryName(filePath), newName)
                Try
                    ' The last argument True lets the move overwrite an existing file with the
                    ' target name.
                    My.Computer.FileSystem.MoveFile(filePath, targetPath, True)
                Catch moveError As Exception
                    hasErrors = True
                    WriteLogLine(logPath, moveError.Message)
                End Try
        End Select

    End Sub

    ''' <summary>
    ''' Appends one line to the import report file.
    ''' </summary>
    Private Shared Sub WriteLogLine(ByVal logPath As String, ByVal text As String)
        ' Opens in append mode, creating the file if needed, so each call adds one CRLF-terminated
        ' line after the earlier ones.
        My.Computer.FileSystem.WriteAllText(logPath, text & vbCrLf, True)
    End Sub

    ''' <summary>
    ''' True when the article code read from the file is made of digits only.
    ''' </summary>
    Private Shared Function IsNumericCode(ByVal codeText As String) As Boolean
        ' An empty code counts as not numeric, so callers skip the zero-stripping for it.
        If codeText = "" Then Return False
        For Each c As Char In codeText
            If Not Char.IsDigit(c) Then Return False
        Next
        Return True
    End Function

    ''' <summary>
    ''' Checks that a value read from the file is written as a plain number: an optional leading
    ''' sign, digits and at most one decimal separator. Returns "" when it is, else the text.
    ''' </summary>
    Private Shared Function CheckNumberFormat(ByVal valueText As String) As String
        ' Counts "." and "," together, so "12.5" and "12,5" pass and "1.234,5" fails.
        Dim separators As Integer = 0
        For i As Integer = 0 To valueText.Length - 1
            Dim c As Char = valueText(i)
            If Char.IsDigit(c) Then Continue For
            ' A sign is accepted only as the first character: "-3" passes and "3-" is returned as
            ' a bad format.
            If (c = "-"c OrElse c = "+"c) AndAlso i = 0 Then Continue For
            If c = "."c OrElse c = ","c Then
                separators += 1
                If separators = 1 Then Continue For
            End If
            Return valueText
        Next
        Return ""
    End Function

    ''' <summary>
    ''' The article code a read code stands for, as text: the code itself when it is an article,
    ''' else the article of an alternative code (of that supplier, or of none), whose units per code
    ''' go out in units. "" when no article has it.
    ''' </summary>
    Public Shared Function ResolveArticleCode(ByVal code As String, ByVal supplier As Decimal, ByRef units As Decimal) As String
        Dim articleCode As Decimal
        ' Set before any return, so callers get 1 even when no article is found.
        units = 1
        If code.Trim = "" Then Return ""
        ' A code that parses as a number and is an existing article is returned as it is, without
        ' searching the alternative codes.
        If Decimal.TryParse(code, articleCode) AndAlso ArticuloMantenimiento.ArticleExists(articleCode) Then Return articleCode.ToString

        Dim alternatives As New CapaDatos.DsArticulos.Articulos_AlternativosDataTable
        Dim adapter As New CapaUtil.zTableAdapter
        ' Matches the alternative code for this supplier or for no supplier; sorting
        ' Codigo_Proveedor descending puts a row of a positive supplier code ahead of 0 rows, and
        ' SQL Server sorts NULLs last in descending order.
        adapter.FillConParametros(alternatives, "*", "Articulos_Alternativos", "Codigo_Alternativo = @Codigo AND (Codigo_Proveedor = @Proveedor OR Codigo_Proveedor = 0 OR Codigo_Proveedor IS NULL)",
                                  New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Codigo", code.Trim), New SqlClient.SqlParameter("@Proveedor", supplier)}, "Codigo_Proveedor DESC", True, True, "")
        ' With no alternative match the code is unknown, and "" tells callers to treat it as an
        ' error.
        If alternatives.Count = 0 Then Return ""
        ' Units keep the default 1 when the alternative row has no units or zero units.
        If Not alternatives(0).IsNull("Unidades") AndAlso alternatives(0).Unidades <> 0 Then units = alternatives(0).Unidades
        Return alternatives(0).Codigo.ToString
    End Function

    ''' <summary>
    ''' The article a read code stands for, 0 when none: a size and colour code gives its article
    ''' with isSizeColour set and its D1..D3; any other code is resolved as ResolveArticleCode does,
    ''' with its units per code in units.
    ''' </summary>
    Public Shared Function FindArticleByLot(ByVal code As String, ByRef units As Decimal, ByRef isSizeColour As Boolean, ByRef d1 As Decimal, ByRef d2 As Decimal, ByRef d3 As Decimal, ByVal supplier As Decimal) As Decimal
        ' All outputs are reset first, so an empty code or a miss returns with units 1,
        ' isSizeColour False and D1 to D3 set to 0.
        units = 1
        isSizeColour = False
        d1 = 0
        d2 = 0
        d3 = 0
        If code.Trim = "" Then Return 0

        Dim sizeColour As New DataTable("Articulos_TyC")
        Dim adapter As New CapaUtil.zTableAdapter
        ' The size and colour table is searched first, so a code found there wins over a plain or
        ' alternative article code.
        adapter.FillConParametros(sizeColour, "Articulo, D1, D2, D3", "Articulos_TyC", "CodigoAlternativo = @Codigo",
                                  New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Codigo", code.Trim)}, "", True, True, "")
        If sizeColour.Rows.Count > 0 Then
            isSizeColour = True
            ' The first matching row supplies the three dimension values and the article code.
            d1 = CDec(sizeColour.Rows(0)("D1"))
            d2 = CDec(sizeColour.Rows(0)("D2"))
            d3 = CDec(sizeColour.Rows(0)("D3"))
            Return CDec(sizeColour.Rows(0)("Articulo"))
        End If

        ' Units come from ResolveArticleCode in this branch; the size and colour branch leaves
        ' them at 1.
        Dim articleCode As String = ResolveArticleCode(code, supplier, units)
        If articleCode = "" Then Return 0
        Return CDec(articleCode)
    End Function

    ''' <summary>
    ''' Adds one imported value line (import type, article, value and the second value of type 4).
    ''' </summary>
    Private Shared Sub AddValueRow(ByVal valuesTable As DsStock.DTLisValDataTable, ByVal importType As Integer, ByVal articleCode As Decimal, ByVal amount As Decimal, ByVal extraAmount As Decimal)
        ' The row's columns are filled in this order: import type, article code, value and second
        ' value; the second value is 0 for types other than 4 unless one was read earlier.
        valuesTable.AddDTLisValRow(importType, articleCode, amount, extraAmount)
    End Sub

    ''' <summary>
    ''' Adds one imported cost line of an article, with its size and colour when it has one.
    ''' </summary>
    Private Shared Sub AddTyCCostRow(ByVal costTable As DsStock.DTASCIITyCDataTable, ByVal articleCode As Decimal, ByVal cost As Decimal, ByVal isSizeColour As Boolean, ByVal d1 As Decimal, ByVal d2 As Decimal, ByVal d3 As Decimal)
        ' isSizeColour and D1 to D3 are stored as passed, so a plain article keeps False and
        ' zeros.
        costTable.AddDTASCIITyCRow(articleCode, cost, isSizeColour, d1, d2, d3)
    End Sub

End Class
