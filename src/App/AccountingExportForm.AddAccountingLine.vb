' Builds the fixed-width text records of an accounting export, one record for each call to
' AddAccountingLine, with the form's controls declared alongside. Callers pass every value as a
' string. Dates go through CDate and are written as yyyyMMdd. Numeric text is checked with
' IsNumeric, set to zero when it is zero or not a number, and for decimal fields has its comma
' changed to a point. The form fields HasWithholding, WithholdingData and UseInvoiceDate must be
' set before each call, because they decide which columns are filled. All other columns are fixed
' filler.
Partial Class AccountingExportForm
    Inherits CapaUtil.FormBaseVisualConPie

    Private ExportText As String
    ''' <summary>
    ''' When True, AddAccountingLine reads WithholdingData elements 1 to 4 and 6 into the
    ''' withholding columns. When False, those columns get constant filler instead.
    ''' </summary>
    Private HasWithholding As Boolean
    ''' <summary>
    ''' AddAccountingLine writes its normalized values back into elements 2, 3 and 4. Later calls
    ''' therefore see the padded text, not the caller's original.
    ''' </summary>
    Private WithholdingData As String()
    Private ExportStream As System.IO.FileStream
    ''' <summary>
    ''' Picks invoiceDate over entryDate for the date column after the entry number. It also decides
    ''' whether the invoice-date column of an invoice record is filled or left as eight spaces.
    ''' </summary>
    Private UseInvoiceDate As Boolean

    Friend WithEvents Panel1 As Panel
    Friend WithEvents AccountEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents NameEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents AccountButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents AccountLabelFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label2 As Label
    Friend WithEvents NameButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents NameLabelFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label6 As Label
    Friend WithEvents AmountEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents FechaInicial As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents AmountButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label4 As Label
    Friend WithEvents DateButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label3 As Label
    Friend WithEvents CalculatorControl As CapaUtil.zCalculadora
    Friend WithEvents FlagCheckA As CheckBox
    Friend WithEvents FlagCheckB As CheckBox
    Friend WithEvents FlagCheckC As CheckBox
    Friend WithEvents FlagCheckD As CheckBox
    Friend WithEvents FlagCheckE As CheckBox
    Friend WithEvents FlagCheckF As CheckBox
    Friend WithEvents FlagCheckG As CheckBox
    Friend WithEvents NoteLabelFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label5 As Label
    Friend WithEvents SearchButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ClearButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents PrintButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents FolderButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents FolderBrowser As FolderBrowserDialog
    Friend WithEvents EditorOptionA As CapaUtil.TellaNoEditorOption
    Friend WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents EditorOptionB As CapaUtil.TellaNoEditorOption
    Friend WithEvents FlagCheckH As CheckBox
    Friend WithEvents FlagCheckI As CheckBox
    Friend WithEvents FlagCheckJ As CheckBox
    Private WithEvents FocusHandler As CapaUtil.zClsFoco

    ''' <summary>
    ''' Builds one fixed-width record and appends it to PendingMainRecord. Most fields are trimmed, padded
    ''' to their width and then cut with Substring, so an over-long value loses its trailing
    ''' characters and does not shift later columns.
    ''' </summary>
    Private Sub AddAccountingLine(ByVal entryDate As String, ByVal operationCode As String, ByVal seriesCode As String, ByVal journalCode As String, ByVal entryNumber As String, ByVal invoiceDate As String, ByVal account As String, ByVal concept As String, ByVal taxableBase As String, ByVal vatAmount As String, ByVal counterAccount As String, ByVal surchargeAmount As String, ByVal vatPercent As String, ByVal surchargePercent As String, ByVal documentNumber As String, ByVal reference As String, Optional ByVal note As String = " ", Optional ByVal isInvoice As Boolean = False, Optional ByVal isIssued As Boolean = False, Optional ByVal entryType As String = " ", Optional ByVal lineNumber As String = "1", Optional ByVal extraText1 As String = " ", Optional ByVal extraText2 As String = " ", Optional ByVal taxId As String = "", Optional ByVal partyName As String = "")
        ' CDate parses with the current culture and throws InvalidCastException on text it cannot
        ' read, so both dates must be valid. Each becomes an 8-digit string.
        invoiceDate = CDate(invoiceDate).ToString("yyyyMMdd")
        entryDate = CDate(entryDate).ToString("yyyyMMdd")
        Dim line As String = ""
        ' CDec throws when the entry number is not numeric. Converting first makes text such as "
        ' 00123" become "123" before padding.
        entryNumber = CDec(entryNumber).ToString()
        ' Right-aligned in 6 characters: "123" becomes "   123". A 7-digit number such as
        ' "1234567" is cut to "123456".
        entryNumber = entryNumber.Trim().PadLeft(6, " "c)
        entryNumber = entryNumber.Substring(0, 6)
        line = entryNumber
        If UseInvoiceDate Then
            line &= invoiceDate
        Else
            line &= entryDate
        End If
        ' Left-aligned in 12 characters: " 4300001 " becomes "4300001" followed by five spaces.
        account = account.Trim().PadRight(12, " "c)
        account = account.Substring(0, 12)
        line &= account
        counterAccount = counterAccount.Trim().PadRight(12, " "c)
        counterAccount = counterAccount.Substring(0, 12)
        line &= counterAccount
        ' Fixed zero-amount filler, right-aligned in 16 characters, repeated in several later
        ' columns.
        line &= "            0.00"
        concept = concept.Trim().PadRight(25, " "c)
        concept = concept.Substring(0, 25)
        line &= concept
        line &= "            0.00"
        ' A zero or non-numeric document number becomes "0". The column then holds "       0",
        ' right-aligned in 8.
        If IsNumeric(documentNumber) Then
            If CDec(documentNumber) = 0 Then
                documentNumber = "0"
            End If
        Else
            documentNumber = "0"
        End If
        documentNumber = documentNumber.Trim().PadLeft(8, " "c)
        documentNumber = documentNumber.Substring(0, 8)
        line &= documentNumber
        line &= "            0.00"
        ' Zero or non-numeric percentages become "0.00", written as " 0.00".
        If IsNumeric(vatPercent) Then
            If CDec(vatPercent) = 0 Then
                vatPercent = "0.00"
            End If
        Else
            vatPercent = "0.00"
        End If
        vatPercent = vatPercent.Trim().PadLeft(5, " "c)
        ' The comma swap comes after padding, but it replaces one character with one, so the width
        ' stays 5. For example "21,00" becomes "21.00".
        vatPercent = vatPercent.Replace(",", ".")
        ' Longer values lose their trailing characters: "100.00" becomes "100.0".
        vatPercent = vatPercent.Substring(0, 5)
        line &= vatPercent
        If IsNumeric(surchargePercent) Then
            If CDec(surchargePercent) = 0 Then
                surchargePercent = "0.00"
            End If
        Else
            surchargePercent = "0.00"
        End If
        surchargePercent = surchargePercent.Trim().PadLeft(5, " "c)
        surchargePercent = surchargePercent.Replace(",", ".")
        surchargePercent = surchargePercent.Substring(0, 5)
        line &= surchargePercent
        reference = reference.Trim().PadRight(10, " "c)
        reference = reference.Substring(0, 10)
        line &= reference
        seriesCode = seriesCode.Trim().PadRight(3, " "c)
        seriesCode = seriesCode.Substring(0, 3)
        line &= seriesCode
        journalCode = journalCode.Trim().PadRight(6, " "c)
        journalCode = journalCode.Substring(0, 6)
        line &= journalCode
        ' From here to the "2" the record holds only constant filler columns.
        line &= " "
        line &= "     0"
        line &= "0"
        line &= "     0"
        line &= "        0.000000"
        line &= "            0.00"
        line &= "            0.00"
        line &= " "
        line &= " "
        line &= "    "
        line &= "     "
        line &= "            0.00"
        line &= "2"
        ' Trim removes the trailing spaces of the zero defaults before padding. So every taxable
        ' base, default or real, ends up right-aligned in 16, for example "1234,56" becomes "
        ' 1234.56".
        If IsNumeric(taxableBase) Then
            If CDec(taxableBase) = 0 Then
                taxableBase = "0.00            "
            End If
        Else
            taxableBase = "0.00 "
        End If
        taxableBase = taxableBase.Trim().PadLeft(16, " "c)
        taxableBase = taxableBase.Replace(",", ".")
        taxableBase = taxableBase.Substring(0, 16)
        line &= taxableBase
        If IsNumeric(vatAmount) Then
            If CDec(vatAmount) = 0 Then
                vatAmount = "0.00            "
            End If
        Else
            vatAmount = "0.00            "
        End If
        vatAmount = vatAmount.Trim().PadLeft(16, " "c)
        vatAmount = vatAmount.Replace(",", ".")
        vatAmount = vatAmount.Substring(0, 16)
        line &= vatAmount
        If IsNumeric(surchargeAmount) Then
            If CDec(surchargeAmount) = 0 Then
                surchargeAmount = "0.00"
            End If
        Else
            surchargeAmount = "0.00"
        End If
        surchargeAmount = surchargeAmount.Trim().PadLeft(16, " "c)
        surchargeAmount = surchargeAmount.Replace(",", ".")
        surchargeAmount = surchargeAmount.Substring(0, 16)
        line &= surchargeAmount
        ' Constant flag and a 10-space filler column, written before the withholding block.
        line &= "F"
        line &= "          "
        If HasWithholding Then
            ' Trim plus PadLeft(1) turns an empty element into one space. The value is written
            ' back into WithholdingData without a Substring cut.
            WithholdingData(1) = WithholdingData(1).Trim().PadLeft(1, " "c)
            line &= WithholdingData(1)
            ' Element 2 follows the document-number rule: zero or non-numeric becomes "0",
            ' right-aligned in 8.
            If IsNumeric(WithholdingData(2)) Then
                If CDec(WithholdingData(2)) = 0 Then
                    WithholdingData(2) = "0"
                End If
            Else
                WithholdingData(2) = "0"
            End If
            WithholdingData(2) = WithholdingData(2).Trim().PadLeft(8, " "c)
            WithholdingData(2) = WithholdingData(2).Substring(0, 8)
            line &= WithholdingData(2)
            ' Elements 3 and 4 follow the amount rule: default "0.00", right-aligned in 16, with a
            ' point for the decimal.
            If IsNumeric(WithholdingData(3)) Then
                If CDec(WithholdingData(3)) = 0 Then
                    WithholdingData(3) = "0.00"
                End If
            Else
                WithholdingData(3) = "0.00"
            End If
            WithholdingData(3) = WithholdingData(3).Trim().PadLeft(16, " "c)
            WithholdingData(3) = WithholdingData(3).Replace(",", ".")
            WithholdingData(3) = WithholdingData(3).Substring(0, 16)
            line &= WithholdingData(3)
            If IsNumeric(WithholdingData(4)) Then
                If CDec(WithholdingData(4)) = 0 Then
                    WithholdingData(4) = "0.00"
                End If
            Else
                WithholdingData(4) = "0.00"
            End If
            WithholdingData(4) = WithholdingData(4).Trim().PadLeft(16, " "c)
            WithholdingData(4) = WithholdingData(4).Replace(",", ".")
            WithholdingData(4) = WithholdingData(4).Substring(0, 16)
            line &= WithholdingData(4)
            line &= "T"
            ' Element 6 is appended as it stands, with no trimming or padding.
            line &= WithholdingData(6)
        Else
            ' Filler written when there is no withholding, in place of the withholding columns.
            line &= " "
            line &= "       0"
            line &= "            0.00"
            line &= "            0.00"
            line &= "F"
            line &= "        "
        End If
        line &= "E"
        line &= "F"
        line &= "     0"
        line &= "F"
        line &= "      "
        line &= "      "
        line &= "F"
        ' The invoice-date column holds invoiceDate only for an invoice while UseInvoiceDate is
        ' True. Otherwise it holds eight spaces.
        If isInvoice Then
            If UseInvoiceDate Then
                line &= invoiceDate
            Else
                line &= "        "
            End If
        Else
            line &= "        "
        End If
        ' For invoices the entry date is written here whatever UseInvoiceDate says.
        If isInvoice Then
            line &= entryDate
        Else
            line &= "        "
        End If
        line &= "     "
        line &= "          "
        line &= " 0.00"
        line &= " 0.00"
        line &= "     0"
        line &= "            0.00"
        ' entryType is added without padding or trimming after this 200-space block. Its default
        ' is one space, and a longer value shifts every later column.
        line &= New String(" "c, 200)
        line &= entryType
        ' Right-aligned in 8: the default "1" becomes "       1".
        lineNumber = lineNumber.Trim().PadLeft(8, " "c)
        lineNumber = lineNumber.Substring(0, 8)
        line &= lineNumber
        ' The default " " trims to empty, so each extra text becomes 40 spaces. The same two
        ' padded values are written again just before the withholding marker.
        extraText1 = extraText1.Trim().PadRight(40, " "c)
        extraText1 = extraText1.Substring(0, 40)
        line &= extraText1
        extraText2 = extraText2.Trim().PadRight(40, " "c)
        extraText2 = extraText2.Substring(0, 40)
        line &= extraText2
        ' Writes "1" only for invoices that are not issued, and "0" for issued invoices and
        ' non-invoices.
        If isInvoice Then
            If isIssued Then
                line &= "0"
            Else
                line &= "1"
            End If
        Else
            line &= "0"
        End If
        ' The 15-character tax id column is filled only for invoices that are not issued. In every
        ' other case it is blank.
        If isInvoice Then
            If isIssued Then
                line &= "               "
            Else
                taxId = taxId.Trim().PadRight(15, " "c)
                taxId = taxId.Substring(0, 15)
                line &= taxId
            End If
        Else
            line &= "               "
        End If
        ' For issued invoices this 40-character column carries the configured note when
        ' IncludeNote is on. Invoices that are not issued carry partyName here, and other records
        ' get blanks.
        If isInvoice Then
            If isIssued Then
                If AppConfig.Settings.IncludeNote Then
                    Dim noteText As String = AppConfig.Settings.NoteText.Trim().PadRight(40, " "c)
                    noteText = noteText.Substring(0, 40)
                    line &= noteText
                Else
                    line &= New String(" "c, 40)
                End If
            Else
                partyName = partyName.Trim().PadRight(40, " "c)
                partyName = partyName.Substring(0, 40)
                line &= partyName
            End If
        Else
            line &= New String(" "c, 40)
        End If
        line &= "         "
        line &= "F"
        line &= "          "
        line &= "F"
        line &= "F"
        line &= "            0.00"
        line &= "            "
        line &= "0"
        line &= New String(" "c, 40)
        ' The "E" and "G" markers are written only for invoices, with single spaces otherwise.
        If isInvoice Then
            line &= "E"
        Else
            line &= " "
        End If
        If isInvoice Then
            line &= "G"
        Else
            line &= " "
        End If
        line &= New String(" "c, 40)
        line &= "F"
        line &= New String(" "c, 4)
        line &= New String(" "c, 15)
        line &= New String(" "c, 12)
        line &= New String(" "c, 8)
        line &= "            0.00"
        line &= New String(" "c, 40)
        line &= New String(" "c, 12)
        line &= New String(" "c, 8)
        line &= "            0.00"
        line &= New String(" "c, 40)
        line &= "  "
        line &= "F"
        line &= "0"
        line &= New String(" "c, 25)
        line &= "0"
        line &= " 0"
        line &= " 0"
        line &= "F"
        line &= New String(" "c, 8)
        line &= "            0.00"
        line &= New String(" "c, 32)
        line &= "            0.00"
        line &= New String(" "c, 88)
        line &= "F"
        line &= New String(" "c, 40)
        line &= " 0"
        line &= " 0"
        line &= New String(" "c, 8)
        line &= " 0"
        line &= New String(" "c, 11)
        line &= "            0.00"
        line &= "F"
        line &= "F"
        line &= " 0"
        line &= New String(" "c, 40)
        line &= "0"
        line &= " 1"
        line &= " 1"
        line &= " 1"
        ' Right-aligned in 2: "5" becomes " 5".
        operationCode = operationCode.Trim().PadLeft(2, " "c)
        operationCode = operationCode.Substring(0, 2)
        line &= operationCode
        extraText1 = extraText1.Trim().PadRight(40, " "c)
        extraText1 = extraText1.Substring(0, 40)
        line &= extraText1
        extraText2 = extraText2.Trim().PadRight(40, " "c)
        extraText2 = extraText2.Substring(0, 40)
        line &= extraText2
        ' Writes " 2" when the withholding columns were filled and " 1" otherwise.
        If HasWithholding Then
            line &= " 2"
        Else
            line &= " 1"
        End If
        line &= "            0.00"
        line &= "F"
        line &= "1"
        ' invoiceDate is appended here for every record, whatever the values of isInvoice or
        ' UseInvoiceDate.
        line &= invoiceDate
        line &= New String(" "c, 40)
        ' Records accumulate in PendingMainRecord (the entries file), and each one ends with CRLF.
        PendingMainRecord = PendingMainRecord & line & vbCrLf
    End Sub
End Class
