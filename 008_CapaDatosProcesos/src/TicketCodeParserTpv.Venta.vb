Imports CapaUtil
Imports System.Windows.Forms

Partial Public Class TicketCodeParser


    Private Const PrefixIn As String = "KIN"
    Private Const PrefixOut As String = "KOUT"
    Private Const PrefixP As String = "P"
    Private Const PrefixEmployee As String = "EM"
    Private Const PrefixCustomer As String = "CL"
    Private Const PrefixTc As String = "TC"
    Private Const PrefixTa As String = "TA"
    Private Const PrefixVip As String = "VIP"
    Private Const PrefixWallet As String = "92"   'Monedero 92.


    ''' <summary>
    ''' LONGITUDES ESPERADAS DE CODIGOS DE BARRAS DE CLIENTES/TARJETAS
    ''' </summary>
    ''' <remarks></remarks>
    Private regularLength As Integer 'Tar_Regular
    Private cronoLength As Integer 'Tar_Crono
    Private rechargeLength As Integer 'Tar_Recargar
    Private meterLength As Integer 'Tar_Medidor
    Private multiMonthLength As Integer 'Tar_MuchosMeses
    Private rechargeExactLength As Integer 'Tar_recargarSoloExactos

    Private voucherDateChar As String 'CaracterFechaBono
    Private voucherDateBase As String 'BaseFechaBono
    Private codePrefix As String
    Private referenceDate As Date
    Private isInitialized As Boolean
    Private isParsed As Boolean
    Private currentFormat As CodeFormat
    Private primaryId As Integer
    Private secondaryId As Integer
    Private numericCode As String
    Private decodedText As String
    Private errorMessage As String
    Private sourceKind As CodeSourceKind

    Public ReadOnly Property ParsedDescription() As String
        Get

        End Get
    End Property

    ''' <summary>
    ''' Works out which format a code is in, checks it against that format's rules, and fills the id
    ''' fields and the card state. On failure it returns False and sets errorMessage; on success
    ''' errorMessage is cleared.
    ''' </summary>
    Public Function TryParseCode(ByVal code As String) As Boolean

        ResetState()

        ' Only an exact lowercase "kin" at the start sets this flag. It is read before the wrapper
        ' is removed and is later passed to the base-64 decoders.
        Dim isLowerCase As Boolean = code.StartsWith("kin")
        If code.ToUpper().StartsWith(PrefixIn) Then
            ' Removes the KIN wrapper from the front and four characters (the length of KOUT) from
            ' the end, without checking those four. For example, "KIN12345KOUT" becomes "12345".
            code = code.Substring(0, code.Length - PrefixOut.Length).Substring(PrefixIn.Length)
        End If

        Dim upperCode As String = code.ToUpper()
        currentFormat = CodeFormat.Unknown
        cardState = CardPaymentService.CardTransactionState.None

        ' The first test that matches wins, so the order of the tests decides the format. FormatE
        ' is tested on the code in its original case, the others on the upper-cased code. Base1 to
        ' Base7 can only come from the last test.
        If IsFormatA(upperCode) Then
            currentFormat = CodeFormat.FormatA
        ElseIf IsFormatB(upperCode) Then
            currentFormat = CodeFormat.FormatB
        ElseIf IsFormatCType1(upperCode) Then
            currentFormat = CodeFormat.FormatC
            cardState = CardPaymentService.CardTransactionState.TC
        ElseIf IsFormatCType2(upperCode) Then
            currentFormat = CodeFormat.FormatC
            cardState = CardPaymentService.CardTransactionState.TA
        ElseIf IsFormatD(upperCode) Then
            currentFormat = CodeFormat.FormatD
        ElseIf IsFormatE(code) Then
            currentFormat = CodeFormat.FormatE
        ElseIf IsFormatF(upperCode) Then
            currentFormat = CodeFormat.FormatF
        ElseIf Not TryDetectBaseFormat(upperCode, currentFormat) Then
            errorMessage = Traducs.Traducs.Traduc(9579)
            Return False
        End If

        Select Case currentFormat

            Case CodeFormat.FormatA
                ' Characters 2-7 hold the numeric id; characters 8-13 are passed to cit.aidc.
                If code.Length < regularLength Then
                    errorMessage = Traducs.Traducs.Traduc(9580)
                    Return False
                End If
                If Not Integer.TryParse(code.Substring(2, 6), primaryId) Then
                    errorMessage = Traducs.Traducs.Traduc(9581)
                    Return False
                End If
                decodedText = cit.aidc(upperCode.Substring(8, 6))

            Case CodeFormat.FormatB
                If code.Length < cronoLength Then
                    errorMessage = Traducs.Traducs.Traduc(9580)
                    Return False
                End If
                If Not Integer.TryParse(code.Substring(2, 6), primaryId) Then
                    errorMessage = Traducs.Traducs.Traduc(9583)
                    Return False
                End If
                ' -1 means there is no second id, and it stays so only for codes of 12 characters
                ' or fewer. In a longer code, if characters 8-12 are not numeric, TryParse sets 0.
                secondaryId = -1
                If code.Length > 12 Then
                    Integer.TryParse(code.Substring(8, 5), secondaryId)
                End If

            Case CodeFormat.FormatD
                If code.Length < meterLength Then
                    errorMessage = Traducs.Traducs.Traduc(9580)
                    Return False
                End If
                ' Character 8 must be a digit from 1 to 5. The first five characters must equal
                ' codePrefix. Characters 9-10 must match cit.aidb for that prefix and digit.
                If Not Integer.TryParse(code.Substring(8, 1), primaryId) OrElse primaryId < 1 OrElse primaryId > 5 Then
                    errorMessage = Traducs.Traducs.Traduc(9584)
                    Return False
                End If
                Dim prefix As String = upperCode.Substring(0, 5)
                If prefix <> codePrefix Then
                    errorMessage = Traducs.Traducs.Traduc(9585)
                    Return False
                End If
                If upperCode.Substring(9, 2) <> cit.aidb(prefix, primaryId) Then
                    errorMessage = Traducs.Traducs.Traduc(9587)
                    Return False
                End If
                Dim expiryText As String = ""
                ' The six characters after the first voucherDateChar are read as yymmdd and
                ' rewritten as dd/mm/20yy; for example, "250630" becomes "30/06/2025". If there is
                ' no marker or the date is invalid, expiry is not checked.
                For position As Integer = 0 To code.Length - 1
                    If code.Substring(position, 1) = voucherDateChar Then
                        expiryText = code.Substring(position + 5, 2) & "/" & code.Substring(position + 3, 2) & "/20" & code.Substring(position + 1, 2)
                        Exit For
                    End If
                Next
                ' IsDate and CDate use the current culture. The voucher is refused only when
                ' referenceDate is strictly later than the expiry date.
                If IsDate(expiryText) AndAlso referenceDate > CDate(expiryText) Then
                    errorMessage = String.Format(Traducs.Traducs.Traduc(22735), expiryText.ToString())
                    Return False
                End If

            Case CodeFormat.FormatC
                Dim validLength As Boolean = False
                ' The length must equal one of the two recharge lengths exactly; being at least
                ' that long is not enough.
                If code.Length = rechargeLength Then
                    validLength = True
                End If
                If code.Length = rechargeExactLength Then
                    validLength = True
                End If
                If Not validLength Then
                    errorMessage = Traducs.Traducs.Traduc(9580)
                    Return False
                End If
                Dim cardType As CardPaymentService.CardTransactionState = CardPaymentService.CardTransactionState.None
                ' TC is tested before TA, and either may appear anywhere in the code. The result
                ' can differ from the card state set during detection.
                If upperCode.Contains(PrefixTc) Then
                    cardType = CardPaymentService.CardTransactionState.TC
                ElseIf upperCode.Contains(PrefixTa) Then
                    cardType = CardPaymentService.CardTransactionState.TA
                End If
                If Not Integer.TryParse(code.Substring(10, 6), primaryId) Then
                    If cardType = CardPaymentService.CardTransactionState.TC Then
                        errorMessage = Traducs.Traducs.Traduc(9583)
                    Else
                        errorMessage = Traducs.Traducs.Traduc(9589)
                    End If
                    Return False
                End If
                Dim cardPrefix As String = upperCode.Substring(0, 5)
                If cardPrefix <> codePrefix Then
                    errorMessage = Traducs.Traducs.Traduc(9585)
                    Return False
                End If
                If upperCode.Substring(5, 3) <> cit.aidb(cardType, CDec(primaryId), cardPrefix) Then
                    errorMessage = Traducs.Traducs.Traduc(9587)
                    Return False
                End If
                Dim monthText As String
                ' Only the exact-length form has a month, in characters 16-17; the other form uses
                ' "00". Only TC cards are checked against the month from CustomerMaintenance.agmi.
                If code.Length = rechargeExactLength Then
                    monthText = upperCode.Substring(16, 2)
                Else
                    monthText = "00"
                End If
                If cardType = CardPaymentService.CardTransactionState.TC AndAlso CInt(monthText) <> CInt(CustomerMaintenance.MesCaducidadTarjeta(CDec(primaryId))) Then
                    errorMessage = Traducs.Traducs.Traduc(17579)
                    Return False
                End If

            Case CodeFormat.Base1
                Dim customerId As Decimal = 0
                If Not cit.aidb(code, isLowerCase, codePrefix, customerId, errorMessage) Then
                    Return False
                End If
                primaryId = CInt(customerId)

            Case CodeFormat.Base2
                Dim subId As Decimal
                Dim mainId As Decimal
                If Not cit.aidb(code, isLowerCase, codePrefix, subId, mainId, errorMessage) Then
                    Return False
                End If
                primaryId = CInt(mainId)
                secondaryId = CInt(subId)

            Case CodeFormat.Base3
                Dim decoded3 As Integer = CapaUtil.ClsConversorBases.ConvierteDesdeBase64(code.Substring(2), isLowerCase)
                ' Splits a packed pair: 1200042 gives primaryId 12 and secondaryId 42. Base4 and
                ' Base5 split at 1000 instead, so 12042 gives 12 and 42.
                primaryId = decoded3 \ 100000
                secondaryId = decoded3 Mod 100000

            Case CodeFormat.Base4
                Dim decoded4 As Integer = CapaUtil.ClsConversorBases.ConvierteDesdeBase64(code.Substring(2), isLowerCase)
                primaryId = decoded4 \ 1000
                secondaryId = decoded4 Mod 1000

            Case CodeFormat.Base5
                Dim decoded5 As Integer = CapaUtil.ClsConversorBases.ConvierteDesdeBase32(code.Substring(2))
                primaryId = decoded5 \ 1000
                secondaryId = decoded5 Mod 1000

            Case CodeFormat.Base6
                Dim decoded6 As Integer = CapaUtil.ClsConversorBases.ConvierteDesdeBase64(code.Substring(2), isLowerCase)
                primaryId = decoded6

            Case CodeFormat.Base7
                If Not AppConfig.eow.atie Then
                    errorMessage = Traducs.Traducs.Traduc(17579)
                    Return False
                End If
                ' Characters 2-5 select a configured range. The rest of the code must lie from
                ' bhmj to bhmk, both ends included. A non-numeric key fails with an empty message.
                Dim rangeKey As Integer = 0
                If Integer.TryParse(code.Substring(2, 4), rangeKey) Then
                    If Not AppConfig.eow.atif.ContainsKey(rangeKey) Then
                        errorMessage = Traducs.Traducs.Traduc(22736)
                        Return False
                    End If
                    Dim range As AppConfig.eow.eox = AppConfig.eow.atif(rangeKey)
                    Dim rangeValue As Integer = 0
                    If (Integer.TryParse(code.Substring(6), rangeValue) AndAlso Not (rangeValue < range.bhmj)) And rangeValue <= range.bhmk Then
                        primaryId = rangeKey
                        secondaryId = rangeValue
                        Exit Select
                    End If
                    errorMessage = Traducs.Traducs.Traduc(22737)
                    Return False
                End If
                errorMessage = ""
                Return False

            Case CodeFormat.FormatE
                If Not CapaUtil.zRutinas.IsNumericoPuro(code) Then
                    errorMessage = Traducs.Traducs.Traduc(9583)
                    Return False
                End If
                numericCode = code

            Case CodeFormat.FormatF
                ' The first character is dropped. Employees are looked up first; customers are
                ' looked up only when no employee id above 0 is found. If neither lookup matches,
                ' no id is set and the method still returns True.
                Dim personCode As String = code.Substring(1, code.Length - 1)
                Dim employeeId As Decimal = EmployeeMaintenance.BuscarEmpleadoPorPulsera(personCode)
                If employeeId > 0 Then
                    primaryId = CInt(employeeId)
                    sourceKind = CodeSourceKind.Keyboard
                Else
                    Dim customerResult As (Decimal, String, Boolean) = CustomerMaintenance.agng(personCode)
                    If customerResult.Item1 > 0 Then
                        primaryId = CInt(customerResult.Item1)
                        ' If Item3 is False, the customer code was scanned. If it is True, it is a
                        ' card, which must carry codePrefix and is then treated as a TC card.
                        If Not customerResult.Item3 Then
                            sourceKind = CodeSourceKind.Scanner
                        Else
                            If customerResult.Item2 <> codePrefix Then
                                errorMessage = Traducs.Traducs.Traduc(9585)
                                Return False
                            End If
                            sourceKind = CodeSourceKind.Card
                            cardState = CardPaymentService.CardTransactionState.TC
                        End If
                    End If
                End If

        End Select

        isParsed = True
        errorMessage = ""
        Return True

    End Function

    Public Enum CodeMode As Short
        Disabled = 0
        Enabled = 1
    End Enum

    Public Enum CodeSourceKind As Short
        Scanner = 1
        Keyboard = 2
        Card = 3
    End Enum

    ''' <summary>
    ''' The lettered formats start at 101 and Base1 to Base7 use 1 to 7, so their values never
    ''' overlap. Unknown is 0.
    ''' </summary>
    Public Enum CodeFormat As Short
        Unknown = 0
        FormatA = 101
        FormatB = 102
        FormatC = 103
        FormatD = 104
        FormatE = 105
        FormatF = 106
        Base1 = 1
        Base2 = 2
        Base3 = 3
        Base4 = 4
        Base5 = 5
        Base6 = 6
        Base7 = 7
    End Enum

End Class
