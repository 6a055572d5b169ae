' Groups the lines of one purchase invoice by purchase account and VAT rate, then adjusts those
' group totals so that they match the invoice's tax base for each rate. A joined query fetches the
' delivery-note lines billed on the invoice. Distinct numeric accounts are collected first. Each
' account's lines are then summed per VAT rate into the parallel fields accountCodes, lineVatRates
' and lineAmounts, followed by lines with a blank account under the configured default purchase
' account. Two rounding passes then compare each rate's group totals with invoiceTaxBases and
' invoiceVatRates, which must already be filled.
Imports CapaDatos.DsConfigPGCCompras

Partial Public Class PurchaseTransferForm

    Private WithEvents focusHandler As CapaUtil.zClsFoco
    ''' <summary>
    ''' Parallel with lineAmounts and lineVatRates: entry i holds one account and VAT-rate group,
    ''' for i from 0 to lastLineIndex.
    ''' </summary>
    Private accountCodes() As String
    ''' <summary>
    ''' Highest filled index of the three group arrays, or -1 when there are no groups.
    ''' </summary>
    Private lastLineIndex As Integer
    Private lineAmounts() As Decimal
    Private lineVatRates() As Decimal
    ''' <summary>
    ''' Parallel with invoiceTaxBases, one slot per invoice VAT rate; the rounding passes read slots
    ''' 0 to 99, so both arrays need at least 100 elements.
    ''' </summary>
    Private invoiceVatRates() As Decimal
    Private invoiceVatAmounts() As Decimal
    Private invoiceTaxBases() As Decimal
    Private invoiceSurchargeRates() As Decimal
    Private invoiceSurchargeAmounts() As Decimal
    Private auxText1 As String
    Private auxText2 As String
    Private auxText3 As String
    Private auxFlag As Boolean
    Private auxCounter As Integer
    Private auxField1 As String
    Private auxField2 As String
    Private auxField3 As String
    Private auxField4 As String
    Private auxField5 As String
    Private auxField6 As String

    ''' <summary>
    ''' Rebuilds the group arrays from scratch, so calling it again for another invoice discards the
    ''' previous result.
    ''' </summary>
    Private Sub LoadInvoiceAccountTotals(ByVal series As String, ByVal receptionDate As Date, ByVal invoiceNumber As Decimal, ByVal configuration As ConfigurationSource)

        Dim whereClause As String
        Dim linesTable As CapaDatos.DsConfigPGCCompras.DtLineasArticulosDataTable = New CapaDatos.DsConfigPGCCompras.DtLineasArticulosDataTable
        Dim lineRow As CapaDatos.DsConfigPGCCompras.DtLineasArticulosRow
        Dim adapter As New CapaUtil.zTableAdapter
        Dim accounts() As String = Nothing
        Dim accountIndex As Integer = -1
        Dim selectFields As String
        Dim fromClause As String
        Dim lastVatRate As Decimal = -1
        Dim lastAccount As Decimal = -1

        Dim account As String
        Dim hasNonNumericAccounts As Boolean
        Dim position As Integer
        Dim lineIndex As Integer
        Dim invoiceBase As Decimal
        Dim linesBase As Decimal
        Dim adjustmentPercent As Decimal
        Dim roundedText As String
        Dim lastIndex As Integer
        Dim difference As Decimal

        ' BORRAMOS EL CONTENIDO DEL ARRAY QUE VAMOS A RELLENAR
        accountCodes = Nothing
        lineVatRates = Nothing
        lineAmounts = Nothing
        lastLineIndex = -1

        selectFields = "dbo.FacturasC_Cabecera.Serie, dbo.FacturasC_Cabecera.N_FRA, dbo.FacturasC_Cabecera.Fecha_Recepcion, dbo.AlbaranesC_Lineas.Linea, dbo.AlbaranesC_Lineas.Cod_Articulo," &
                     " dbo.AlbaranesC_Lineas.Por_IVA, dbo.AlbaranesC_Lineas.Total, dbo.Articulos.Cuenta_PGC_Compras"

        fromClause = "dbo.AlbaranesC_Lineas INNER JOIN dbo.FacturasC_Lineas INNER JOIN" &
               " dbo.FacturasC_Cabecera ON dbo.FacturasC_Lineas.Serie = dbo.FacturasC_Cabecera.Serie AND" &
               " dbo.FacturasC_Lineas.N_FRA = dbo.FacturasC_Cabecera.N_FRA ON" &
               " dbo.AlbaranesC_Lineas.Serie_Albaran = dbo.FacturasC_Lineas.Serie AND" &
               " dbo.AlbaranesC_Lineas.Codigo = dbo.FacturasC_Lineas.Cod_Albaran LEFT OUTER JOIN" &
               " dbo.Articulos ON dbo.AlbaranesC_Lineas.Cod_Articulo = dbo.Articulos.Codigo"

        ' Single quotes in the series are doubled so that it stays inside the SQL literal. The
        ' reception date is passed as both bounds, which restricts rows to that one date.
        whereClause = "dbo.FacturasC_Cabecera.Serie = '" & Replace(series, "'", "''") & "' AND " &
               CapaUtil.zSQL.FechaEntre("dbo.FacturasC_Cabecera.Fecha_Recepcion", receptionDate, receptionDate) &
               " AND dbo.FacturasC_Cabecera.N_FRA = " & invoiceNumber
        adapter.Fill(linesTable, selectFields, fromClause, whereClause, "", False, True, "")

        ' RECORREMOS EL DT A PASAR CON LAS CUENTAS PARA QUE NO SE DUPLIQUEN
        ' VAMOS INTRODUCIENDO EN EL ARRAY

        For Each lineRow In linesTable.Select("", "Cuenta_PGC_Compras")
            account = lineRow.Cuenta_PGC_Compras.Trim
            ' Blank or non-numeric accounts are not collected here; the flag only triggers the
            ' blank-account pass further down.
            If IsNumeric(account) = False Then
                hasNonNumericAccounts = True
            Else
                ' The comparison is numeric, so texts with the same value (for example "600" and
                ' "0600") collapse into one entry that keeps the first text.
                If CDec(account) <> lastAccount Then
                    lastAccount = CDec(account)

                    accountIndex += 1
                    ' ReDim without Preserve creates the first element; later calls grow the array
                    ' by one and keep the existing values.
                    If accountIndex = 0 Then ReDim accounts(0) Else ReDim Preserve accounts(accountIndex)
                    accounts(accountIndex) = account
                End If
            End If
        Next

        For position = 0 To accountIndex

            ' CUENTA CON IVA NORMAL
            For Each lineRow In linesTable.Select("Cuenta_PGC_Compras = '" & accounts(position) & "'", "Por_IVA")
                ' Rows arrive sorted by VAT rate, so a rate change opens a new group; otherwise
                ' the row's total is added to the current group.
                If lineRow.Por_IVA <> lastVatRate Then
                    lastVatRate = lineRow.Por_IVA

                    lastLineIndex += 1
                    If lastLineIndex = 0 Then
                        ReDim accountCodes(0)
                        ReDim lineAmounts(0)
                        ReDim lineVatRates(0)
                    Else
                        ReDim Preserve accountCodes(lastLineIndex)
                        ReDim Preserve lineAmounts(lastLineIndex)
                        ReDim Preserve lineVatRates(lastLineIndex)
                    End If

                    account = lineRow.Cuenta_PGC_Compras.Trim
                    If account = "" Then account = configuration.Configuracion.Cta_Compras.Trim
                    accountCodes(lastLineIndex) = account
                    lineVatRates(lastLineIndex) = lineRow.Por_IVA
                    lineAmounts(lastLineIndex) = lineRow.Total
                Else
                    lineAmounts(lastLineIndex) += lineRow.Total
                End If
            Next
            ' Resetting the rate makes the first row of the next account open its own group, even
            ' when it shares the previous account's rate.
            lastVatRate = -1
        Next
        lastVatRate = -1

        ' LINEAS SIN CUENTA ASIGNADA
        If hasNonNumericAccounts = True Then
            ' Only rows whose account equals a single space are taken. Their groups are stored
            ' under the configured Cta_Compras account, with one group per VAT rate.
            For Each lineRow In linesTable.Select("Cuenta_PGC_Compras = ' '", "Por_IVA")
                If lineRow.Por_IVA <> lastVatRate Then
                    lastVatRate = lineRow.Por_IVA

                    lastLineIndex += 1
                    If lastLineIndex = 0 Then
                        ReDim accountCodes(0)
                        ReDim lineAmounts(0)
                        ReDim lineVatRates(0)
                    Else
                        ReDim Preserve accountCodes(lastLineIndex)
                        ReDim Preserve lineAmounts(lastLineIndex)
                        ReDim Preserve lineVatRates(lastLineIndex)
                    End If

                    account = lineRow.Cuenta_PGC_Compras.Trim
                    If account = "" Then account = configuration.Configuracion.Cta_Compras.Trim
                    accountCodes(lastLineIndex) = account
                    lineVatRates(lastLineIndex) = lineRow.Por_IVA
                    lineAmounts(lastLineIndex) = lineRow.Total
                Else
                    lineAmounts(lastLineIndex) += lineRow.Total
                End If
            Next
        End If

        'Redondeos
        For position = 0 To 99
            'Redondeo de Base Imponible
            If invoiceTaxBases(position) <> 0 OrElse invoiceVatRates(position) <> 0 Then
                invoiceBase = invoiceTaxBases(position)
                invoiceBase = CapaUtil.zDecimales.bDecPrecioParaTotal(invoiceBase)
                For lineIndex = 0 To lastLineIndex
                    If lineVatRates(lineIndex) = invoiceVatRates(position) Then
                        linesBase += lineAmounts(lineIndex)
                    End If
                Next
                If linesBase <> invoiceBase Then
                    ' The ratio is turned into a reduction percent, so each matching group becomes
                    ' amount × ratio. Example: base 100, groups 60 and 40.5 (sum 100.5) give a
                    ' ratio of about 0.995, a percent of about 0.5, and new amounts of about 59.70
                    ' and 40.30.
                    adjustmentPercent = invoiceBase / linesBase
                    adjustmentPercent = CapaUtil.zDecimales.bDec(adjustmentPercent, 4)
                    adjustmentPercent = (1 - adjustmentPercent) * 100
                    For lineIndex = 0 To lastLineIndex
                        If lineVatRates(lineIndex) = invoiceVatRates(position) Then
                            ' linesBase is reused here as a scratch value; the reset after the
                            ' loop clears it before the next slot sums again.
                            linesBase = lineAmounts(lineIndex) * adjustmentPercent / 100
                            linesBase = lineAmounts(lineIndex) - linesBase
                            roundedText = CapaUtil.zDecimales.bDecPrecioParaTotal(linesBase)
                            ' The rounded result passes through a String and is converted back to
                            ' Decimal on assignment.
                            lineAmounts(lineIndex) = roundedText
                        End If
                    Next
                End If
            End If
            ' Both accumulators must be cleared per slot; otherwise one rate's sum would carry
            ' into the next comparison.
            linesBase = 0
            invoiceBase = 0
        Next
        'hasta aqui redondeo de bi
        linesBase = 0
        ' Proportional scaling plus rounding can still leave a small gap, for example groups
        ' summing to 100.01 against a base of 100.
        For position = 0 To 99
            If invoiceTaxBases(position) <> 0 OrElse invoiceVatRates(position) <> 0 Then
                invoiceBase = invoiceTaxBases(position)
                invoiceBase = CapaUtil.zDecimales.bDecPrecioParaTotal(invoiceBase)
                For lineIndex = 0 To lastLineIndex
                    If lineVatRates(lineIndex) = invoiceVatRates(position) Then
                        linesBase += lineAmounts(lineIndex)
                    End If
                Next
                If linesBase <> invoiceBase Then
                    difference = 0
                    difference = linesBase - invoiceBase
                    For lineIndex = 0 To lastLineIndex
                        If lineVatRates(lineIndex) = invoiceVatRates(position) Then
                            ' The loop keeps the last group with the matching rate, and that group
                            ' absorbs the whole remaining difference.
                            lastIndex = lineIndex
                        End If
                    Next

                    ' Example: groups summing to 100.01 against a base of 100 give a difference of
                    ' 0.01, which is taken off that last group, so the rate's groups total exactly
                    ' 100.
                    lineAmounts(lastIndex) = lineAmounts(lastIndex) - difference

                End If
            End If
            linesBase = 0
            invoiceBase = 0
        Next


    End Sub

End Class
