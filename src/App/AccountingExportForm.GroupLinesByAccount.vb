' Turns the lines of one sales document into totals grouped by sales account and VAT rate. The
' totals are held in the class-level arrays SalesAccountCodes, SalesAccountTaxes and
' SalesAccountBases, whose shared upper bound is _lastLineIndex. Both routines query the lines
' with each article's sales account attached, collect the distinct numeric accounts, build one
' entry per account and rate, and then put lines whose account is blank, null or non-numeric under
' the series' Cta_Ventas. GroupLinesByAccountAndVat empties the arrays first and then scales the
' bases so that each rate's total matches VatBases for that rate. GroupDocumentLinesByAccount
' appends to or merges into whatever the arrays already hold and does no scaling.
Imports CapaDatos
Imports CapaUtil
Imports CapaDatos_Gestion

Partial Public Class AccountingExportForm
    Inherits CapaUtil.FormBaseVisualConPie

#Region "PROPIEDADES"


#End Region

#Region "FUNCIONES DE CARGA DE DATOS EN PRECONTABILIDAD"

    ''' <summary>
    ''' Rebuilds the three arrays from empty for a single document. Each account and rate pair gets
    ''' exactly one entry because rows with the same rate are adjacent in the IVA-sorted selects.
    ''' When documentType is 4, it reads SubLineasAlbaran rows of Tipo 3 by number and series. Any
    ''' other type reads Documentos_Lineas by type, terminal, system date and number.
    ''' </summary>
    Private Sub GroupLinesByAccountAndVat(ByVal seriesRow As DsSeriesTpv.SeriesTpvRow, ByVal terminal As Decimal, ByVal documentDate As Date, ByVal documentNumber As Decimal, ByVal series As String, ByVal exportMode As JournalEntryMaintenance, ByVal documentType As Decimal)


        ' BUSCARÉ TODAS LAS LINEAS QUE TENGA EN LA TABLA ARTICULOS INFORMADO EL CAMPO CUENTA_PGC_VENTAS
        Dim linesTable As New CapaDatos.DsConfigPGC.DtLineasArticuloDataTable
        Dim lineRow As CapaDatos.DsConfigPGC.DtLineasArticuloRow

        Dim adapter As New CapaUtil.zTableAdapter
        ' accountCount is the upper bound of accounts, so -1 means no account has been collected
        ' yet.
        Dim accounts() As String = Nothing : Dim accountCount As Integer = -1
        ' Keeps the last collected account as a number, so that consecutive sorted rows with the
        ' same account add it only once.
        Dim lastAccount As Decimal = -1
        Dim text, whereClause, fromClause As String

        ' Holds the rate of the entry currently being filled. The value -1 makes the first row of
        ' each group open a new entry.
        Dim lastVat As Decimal
        lastVat = -1

        '------------------------------------------
        ' RELLENAR DATASET LINEAS_ARTICULO
        '------------------------------------------

        ' LINEAS ALBARAN
        SalesAccountCodes = Nothing : SalesAccountTaxes = Nothing : SalesAccountBases = Nothing : _lastLineIndex = -1
        ' The Tipo 4 branch filters by series but not by terminal or date. The other branch
        ' filters by terminal and date but not by series. Only the series text has its apostrophes
        ' doubled before it is embedded.
        If documentType = 4 Then
            whereClause = "dbo.SubLineasAlbaran.Tipo = 3"
            whereClause += " AND dbo.SubLineasAlbaran.CodNumero = " & documentNumber.ToString & " AND SubLineasAlbaran.CodSerie = '" & Replace(series, "'", "''") & "'"
            text = "dbo.SubLineasAlbaran.Tipo AS Tipo, dbo.SubLineasAlbaran.Numero AS Numero, dbo.SubLineasAlbaran.Terminal AS Terminal, dbo.SubLineasAlbaran.Fecha AS Fecha" & _
                ", dbo.SubLineasAlbaran.Linea, dbo.SubLineasAlbaran.PLU, dbo.SubLineasAlbaran.Total_Con_Rec_Dto, dbo.SubLineasAlbaran.IVA, dbo.Articulos.Cuenta_PGC_Ventas"
            fromClause = "dbo.SubLineasAlbaran LEFT OUTER JOIN dbo.Articulos ON dbo.SubLineasAlbaran.PLU = dbo.Articulos.Codigo"

        Else
            whereClause = "Documentos_Lineas.Tipo = " & documentType.ToString
            whereClause += " AND Documentos_Lineas.Terminal = " & terminal.ToString & " AND " & CapaUtil.zSQL.FechaEntre("Documentos_Cabecera.Fecha_Sistema", documentDate, documentDate)
            whereClause += " AND Documentos_Lineas.Numero = " & documentNumber.ToString
            text = "dbo.Documentos_Lineas.Tipo, dbo.Documentos_Lineas.Numero, dbo.Documentos_Lineas.Terminal, dbo.Documentos_Cabecera.Fecha_Sistema as Fecha" & _
            ", dbo.Documentos_Lineas.Linea, dbo.Documentos_Lineas.PLU, dbo.Documentos_Lineas.Total_Con_Rec_Dto, dbo.Documentos_Lineas.IVA, dbo.Articulos.Cuenta_PGC_Ventas"

            fromClause = "dbo.Documentos_Cabecera INNER JOIN dbo.Documentos_Lineas ON dbo.Documentos_Cabecera.Serie = dbo.Documentos_Lineas.Serie AND dbo.Documentos_Cabecera.Numero = dbo.Documentos_Lineas.Numero" & _
            " LEFT OUTER JOIN dbo.Articulos ON dbo.Documentos_Lineas.PLU = dbo.Articulos.Codigo"
        End If

        ' Because of the LEFT OUTER JOIN, lines whose PLU has no article still come back, with a
        ' null Cuenta_PGC_Ventas. Those lines end up in the non-numeric pass below.
        adapter.Fill(linesTable, text, fromClause, whereClause, "", False, True, "")


        '------------------------------------------
        ' RELLENAR ARRAYS
        '------------------------------------------

        Dim hasNonNumericAccount As Boolean
        ' Sorting by account text makes equal codes adjacent, so comparing with lastAccount is
        ' enough to drop repeats. For example, codes 700, 700 and 705 yield accounts {"700",
        ' "705"}.
        For Each lineRow In linesTable.Select("", "Cuenta_PGC_Ventas")
            If lineRow.IsCuenta_PGC_VentasNull Then text = "" Else text = lineRow.Cuenta_PGC_Ventas.Trim
            If Not IsNumeric(text) Then
                hasNonNumericAccount = True
            Else
                If CDec(text) <> lastAccount Then
                    lastAccount = CDec(text)
                    accountCount += 1
                    If accountCount = 0 Then
                        ReDim accounts(0)
                    Else
                        ReDim Preserve accounts(accountCount)
                    End If
                    accounts(accountCount) = text
                End If
            End If
        Next

        Dim i As Integer
        For i = 0 To accountCount
            ' Takes the rows of one collected account, ordered by rate so that lines sharing a
            ' rate arrive together.
            Dim accountRows As DataRow() = linesTable.Select("Cuenta_PGC_Ventas = '" & accounts(i) & "'", "IVA")
            For Each lineRow In accountRows
                ' A rate change opens a new entry; otherwise the base is added to the current
                ' entry. For example, account 700 with lines (10%, 50), (10%, 30) and (21%, 20)
                ' gives the entries (700, 10, 80) and (700, 21, 20).
                If lineRow.IVA <> lastVat Then
                    lastVat = lineRow.IVA
                    _lastLineIndex += 1
                    If _lastLineIndex = 0 Then
                        ReDim SalesAccountCodes(0) : ReDim SalesAccountBases(0) : ReDim SalesAccountTaxes(0)
                    Else
                        ReDim Preserve SalesAccountCodes(_lastLineIndex) : ReDim Preserve SalesAccountBases(_lastLineIndex) : ReDim Preserve SalesAccountTaxes(_lastLineIndex)
                    End If

                    text = lineRow.Cuenta_PGC_Ventas.Trim
                    If text = "" Then text = seriesRow.Cta_Ventas
                    SalesAccountCodes(_lastLineIndex) = text
                    SalesAccountTaxes(_lastLineIndex) = lineRow.IVA
                    SalesAccountBases(_lastLineIndex) = lineRow.Total_Con_Rec_Dto
                Else
                    SalesAccountBases(_lastLineIndex) += lineRow.Total_Con_Rec_Dto
                End If

            Next
            ' Resetting here makes the next account always open a new entry, even when its first
            ' rate equals the previous account's last rate.
            lastVat = -1
        Next

        ' Resets again so that the first non-numeric row cannot be merged into the last numeric
        ' entry.
        lastVat = -1

        If hasNonNumericAccount Then

            ' Lines with a blank, null or non-numeric account are grouped by rate under the
            ' series' sales account, after all numeric accounts.
            Dim accountRows As DataRow() = linesTable.Select("", "IVA")
            For Each lineRow In accountRows
                If lineRow.IsCuenta_PGC_VentasNull Then text = "" Else text = lineRow.Cuenta_PGC_Ventas.Trim
                If IsNumeric(text) Then Continue For
                If lineRow.IVA <> lastVat Then
                    lastVat = lineRow.IVA
                    _lastLineIndex += 1
                    If _lastLineIndex = 0 Then
                        ReDim SalesAccountCodes(0) : ReDim SalesAccountBases(0) : ReDim SalesAccountTaxes(0)
                    Else
                        ReDim Preserve SalesAccountCodes(_lastLineIndex) : ReDim Preserve SalesAccountBases(_lastLineIndex) : ReDim Preserve SalesAccountTaxes(_lastLineIndex)
                    End If

                    text = seriesRow.Cta_Ventas
                    SalesAccountCodes(_lastLineIndex) = text
                    SalesAccountTaxes(_lastLineIndex) = lineRow.IVA
                    SalesAccountBases(_lastLineIndex) = lineRow.Total_Con_Rec_Dto
                Else
                    SalesAccountBases(_lastLineIndex) += lineRow.Total_Con_Rec_Dto
                End If
            Next
        End If


        '------------------------------------------
        ' AJUSTAR IMPORTES
        '------------------------------------------

        Dim expectedTotal, linesTotal, factor As Decimal
        ' Scaling pass over the 100 VAT slots. A slot counts when its base or its rate is nonzero,
        ' and its expected total is the slot base rounded with bDecPrecioParaTotal.
        For i = 0 To 99
            If VatBases(i) <> 0 OrElse VatRates(i) <> 0 Then
                expectedTotal = VatBases(i)
                expectedTotal = CDec(zDecimales.bDecPrecioParaTotal(expectedTotal))
                Dim j As Integer
                For j = 0 To _lastLineIndex
                    If SalesAccountTaxes(j) = VatRates(i) Then
                        linesTotal += SalesAccountBases(j)
                    End If
                Next
                ' The slot is skipped when the sums already agree, or when no entry has this rate
                ' (sum 0). Skipping the zero sum also avoids dividing by zero.
                If linesTotal <> expectedTotal AndAlso linesTotal <> 0 Then
                    ' Worked example: expected 100, and entries of 60 and 50 at this rate summing
                    ' to 110. The ratio 100/110 rounded to 4 decimals is 0.9091, which is then
                    ' stored as a reduction of 9.09 percent.
                    factor = expectedTotal / linesTotal
                    factor = CDec(zDecimales.bDec(factor, 4))
                    factor = (1 - factor) * 100

                    For j = 0 To _lastLineIndex
                        If SalesAccountTaxes(j) = VatRates(i) Then

                            ' Each base becomes base minus base times the percentage over 100,
                            ' that is base times 0.9091. In the example, 60 becomes 54.546 and 50
                            ' becomes 45.455 before rounding. linesTotal is reused here as scratch
                            ' space.
                            linesTotal = SalesAccountBases(j) * factor / 100
                            linesTotal = SalesAccountBases(j) - linesTotal
                            Dim roundedText As String = zDecimales.bDecPrecioParaTotal(linesTotal)
                            SalesAccountBases(j) = CDec(roundedText)
                        End If
                    Next
                End If
            End If
            ' Both values must be cleared. linesTotal accumulates with += and was also overwritten
            ' as scratch above, so without this reset the next slot's sum would carry this slot's
            ' value.
            linesTotal = Nothing : expectedTotal = Nothing
        Next

        linesTotal = Nothing
        Dim vatIndex, lineIndex, lastMatch As Integer
        Dim difference As Decimal
        ' Second pass that absorbs the rounding left by the 4-decimal factor. The whole difference
        ' goes to one entry. For example, if the scaled entries sum to 100.01 against an expected
        ' 100, then 0.01 is subtracted from the last entry with that rate.
        For vatIndex = 0 To 99
            If VatBases(vatIndex) <> 0 OrElse VatRates(vatIndex) <> 0 Then
                expectedTotal = VatBases(vatIndex)
                expectedTotal = CDec(zDecimales.bDecPrecioParaTotal(expectedTotal))
                For lineIndex = 0 To _lastLineIndex
                    If SalesAccountTaxes(lineIndex) = VatRates(vatIndex) Then
                        linesTotal += SalesAccountBases(lineIndex)
                    End If
                Next
                If linesTotal <> expectedTotal AndAlso linesTotal <> 0 Then
                    difference = linesTotal - expectedTotal
                    ' lastMatch is always set in this loop, because a nonzero sum means at least
                    ' one entry carries this rate.
                    For lineIndex = 0 To _lastLineIndex
                        If SalesAccountTaxes(lineIndex) = VatRates(vatIndex) Then
                            lastMatch = lineIndex
                        End If
                    Next
                    SalesAccountBases(lastMatch) -= difference
                End If
            End If
            ' Same reset as in the scaling pass, so each slot's sum starts from zero.
            linesTotal = Nothing : expectedTotal = Nothing
        Next

    End Sub

    ''' <summary>
    ''' Adds one document's lines to the arrays without clearing them, so repeated calls accumulate
    ''' totals across documents. It expects _lastLineIndex to equal the arrays' upper bound, or -1
    ''' when they are empty. A documentType of 0 selects line types 1 and 6 together. Matching is a
    ''' linear search over all existing entries by trimmed code and rate, so rows need not be
    ''' adjacent, and an entry created by an earlier call can absorb new lines.
    ''' </summary>
    Private Sub GroupDocumentLinesByAccount(ByVal seriesRow As DsSeriesTpv.SeriesTpvRow, ByVal terminal As Decimal, ByVal documentDate As Date, ByVal documentNumber As Decimal, ByVal exportMode As JournalEntryMaintenance, ByVal documentType As Decimal)

        ' BUSCARÉ TODAS LAS LINEAS QUE TENGA EN LA TABLA ARTICULOS INFORMADO EL CAMPO CUENTA_PGC_VENTAS
        Dim linesTable As New CapaDatos.DsConfigPGC.DtLineasArticuloDataTable
        Dim lineRow As CapaDatos.DsConfigPGC.DtLineasArticuloRow

        Dim adapter As New CapaUtil.zTableAdapter
        Dim accounts() As String = Nothing : Dim accountCount As Integer = -1
        Dim lastAccount As Decimal = -1
        Dim text, whereClause, fromClause As String

        '------------------------------------------
        ' RELLENAR DATASET LINEAS_ARTICULO
        '------------------------------------------

        ' LINEAS DOCUMENTO FACTURAS

        If documentType = 0 Then
            whereClause = "(Documentos_Lineas.Tipo = 1 OR Documentos_Lineas.Tipo = 6)"
        Else
            whereClause = "Documentos_Lineas.Tipo = " & documentType.ToString
        End If

        ' Filters by terminal, system date and number; the series is not part of the filter.
        whereClause += " AND Documentos_Lineas.Terminal = " & terminal.ToString & " AND " & CapaUtil.zSQL.FechaEntre("Documentos_Cabecera.Fecha_Sistema", documentDate, documentDate)
        whereClause += " AND Documentos_Lineas.Numero = " & documentNumber.ToString

        text = "dbo.Documentos_Lineas.Tipo, dbo.Documentos_Lineas.Numero, dbo.Documentos_Lineas.Terminal, dbo.Documentos_Cabecera.Fecha_Sistema as Fecha" & _
             ", dbo.Documentos_Lineas.Linea, dbo.Documentos_Lineas.PLU, dbo.Documentos_Lineas.Total_Con_Rec_Dto, dbo.Documentos_Lineas.IVA, dbo.Articulos.Cuenta_PGC_Ventas"

        fromClause = "dbo.Documentos_Cabecera INNER JOIN dbo.Documentos_Lineas ON dbo.Documentos_Cabecera.Serie = dbo.Documentos_Lineas.Serie AND dbo.Documentos_Cabecera.Numero = dbo.Documentos_Lineas.Numero" & _
                    " LEFT OUTER JOIN dbo.Articulos ON dbo.Documentos_Lineas.PLU = dbo.Articulos.Codigo"

        adapter.Fill(linesTable, text, fromClause, whereClause, "", False, True, "")


        '------------------------------------------
        ' RELLENAR ARRAYS
        '------------------------------------------

        Dim hasNonNumericAccount As Boolean, found As Boolean
        Dim foundIndex As Integer
        ' Collects the distinct numeric accounts in the same way as GroupLinesByAccountAndVat.
        For Each lineRow In linesTable.Select("", "Cuenta_PGC_Ventas")
            If lineRow.IsCuenta_PGC_VentasNull Then text = "" Else text = lineRow.Cuenta_PGC_Ventas.Trim
            If Not IsNumeric(text) Then
                hasNonNumericAccount = True
            Else
                If CDec(text) <> lastAccount Then
                    lastAccount = CDec(text)
                    accountCount += 1
                    If accountCount = 0 Then
                        ReDim accounts(0)
                    Else
                        ReDim Preserve accounts(accountCount)
                    End If
                    accounts(accountCount) = text
                End If
            End If
        Next

        Dim accountIndex As Integer
        For accountIndex = 0 To accountCount
            Dim accountRows As DataRow() = linesTable.Select("Cuenta_PGC_Ventas = '" & accounts(accountIndex) & "'", "IVA")
            For Each lineRow In accountRows
                found = False
                ' Entries with a blank code never match. For example, if an earlier document left
                ' (700, 21, 40), a 700 line at 21% with base 15 raises that entry to 55.
                For j As Integer = 0 To _lastLineIndex
                    If SalesAccountCodes(j).Trim <> "" AndAlso lineRow.Cuenta_PGC_Ventas.Trim = SalesAccountCodes(j).Trim Then
                        ' comparamos cuenta de venta
                        If lineRow.IVA = SalesAccountTaxes(j) Then
                            ' comparamos iva
                            found = True
                            foundIndex = j
                            Exit For
                        End If
                    End If
                Next
                If found Then
                    SalesAccountBases(foundIndex) += lineRow.Total_Con_Rec_Dto
                Else
                    ' When no entry matches, a new one is appended at the end. All three arrays
                    ' grow together so their bounds stay equal.
                    _lastLineIndex += 1
                    If _lastLineIndex = 0 Then
                        ReDim SalesAccountCodes(0) : ReDim SalesAccountBases(0) : ReDim SalesAccountTaxes(0)
                    Else
                        ReDim Preserve SalesAccountCodes(_lastLineIndex) : ReDim Preserve SalesAccountBases(_lastLineIndex) : ReDim Preserve SalesAccountTaxes(_lastLineIndex)
                    End If
                    text = lineRow.Cuenta_PGC_Ventas.Trim
                    If text = "" Then text = seriesRow.Cta_Ventas

                    SalesAccountCodes(_lastLineIndex) = text
                    SalesAccountTaxes(_lastLineIndex) = lineRow.IVA
                    SalesAccountBases(_lastLineIndex) = lineRow.Total_Con_Rec_Dto

                End If
            Next
        Next

        Dim defaultAccount As String
        defaultAccount = ""
        defaultAccount = seriesRow.Cta_Ventas
        ' Non-numeric lines are matched against existing entries by the series account. They
        ' therefore merge into an entry whose code equals that account even if the entry came from
        ' an article's numeric account. For example, an article account equal to Cta_Ventas at the
        ' same rate shares one entry with these lines.
        If hasNonNumericAccount Then

            ' Lines with a blank, null or non-numeric account go under the series' sales account.
            Dim accountRows As DataRow() = linesTable.Select("", "IVA")
            For Each lineRow In accountRows
                If lineRow.IsCuenta_PGC_VentasNull Then text = "" Else text = lineRow.Cuenta_PGC_Ventas.Trim
                ' Rows with a numeric account were already placed in the loop above.
                If IsNumeric(text) Then Continue For
                found = False
                For j As Integer = 0 To _lastLineIndex
                    If SalesAccountCodes(j).Trim <> "" AndAlso defaultAccount.Trim = SalesAccountCodes(j).Trim Then
                        ' comparamos cuenta de venta
                        If lineRow.IVA = SalesAccountTaxes(j) Then
                            ' comparamos iva
                            found = True
                            foundIndex = j
                            Exit For
                        End If
                    End If
                Next
                If found Then
                    SalesAccountBases(foundIndex) += lineRow.Total_Con_Rec_Dto
                Else
                    _lastLineIndex += 1
                    If _lastLineIndex = 0 Then
                        ReDim SalesAccountCodes(0) : ReDim SalesAccountBases(0) : ReDim SalesAccountTaxes(0)
                    Else
                        ReDim Preserve SalesAccountCodes(_lastLineIndex) : ReDim Preserve SalesAccountBases(_lastLineIndex) : ReDim Preserve SalesAccountTaxes(_lastLineIndex)
                    End If
                    text = defaultAccount

                    SalesAccountCodes(_lastLineIndex) = text
                    SalesAccountTaxes(_lastLineIndex) = lineRow.IVA
                    SalesAccountBases(_lastLineIndex) = lineRow.Total_Con_Rec_Dto

                End If
            Next

        End If

    End Sub

#End Region

End Class
