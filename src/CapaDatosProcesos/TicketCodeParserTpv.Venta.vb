' Reads one scanned or typed code and recognizes which kind it is: a customer card, an employee
' card, a rechargeable card, a VIP voucher, a wallet code, a person's own code, or one of seven
' packed forms. TryParseCode first resets the last result and strips an optional KIN...KOUT
' wrapper. It then picks the format from prefix tests in a fixed order, where the first match
' wins. It then checks that format's length, numeric fields, shop prefix, check characters and
' expiry, and fills the ids, texts, source kind and card state. The constructor must run first,
' because it sets the shop prefix, sale date and expected lengths. The nested cit class computes
' and verifies the check characters. On failure TryParseCode returns False with errorMessage
' holding a translated text.
Imports CapaUtil
Imports System.Windows.Forms

Partial Public Class TicketCodeParser


    ''' <summary>
    ''' An optional wrapper: a code starting with KIN, in any case, loses those three letters and
    ''' its last four characters.
    ''' </summary>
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
    ''' <summary>
    ''' Lengths set by the constructor. TryParseCode treats the customer, crono and VIP lengths as
    ''' minimums and the two recharge lengths as exact.
    ''' </summary>
    Private cronoLength As Integer 'Tar_Crono
    Private rechargeLength As Integer 'Tar_Recargar
    Private meterLength As Integer 'Tar_Medidor
    Private multiMonthLength As Integer 'Tar_MuchosMeses
    Private rechargeExactLength As Integer 'Tar_recargarSoloExactos

    ''' <summary>
    ''' Marks where a VIP voucher's date starts: the next six characters are read as YYMMDD.
    ''' </summary>
    Private voucherDateChar As String 'CaracterFechaBono
    Private voucherDateBase As String 'BaseFechaBono
    ''' <summary>
    ''' This shop's card prefix: upper case and at most five characters. Shorter prefixes disable
    ''' the rechargeable-card and VIP formats.
    ''' </summary>
    Private codePrefix As String
    ''' <summary>
    ''' The sale date VIP vouchers are checked against.
    ''' </summary>
    Private referenceDate As Date
    Private isInitialized As Boolean
    Private isParsed As Boolean
    Private currentFormat As CodeFormat
    ''' <summary>
    ''' Meaning depends on the format: customer, employee or card id, VIP level, range key, or the
    ''' high part of a packed value.
    ''' </summary>
    Private primaryId As Integer
    ''' <summary>
    ''' The second part where a format has one, -1 for a crono card without it, and 0 otherwise.
    ''' </summary>
    Private secondaryId As Integer
    Private numericCode As String
    Private decodedText As String
    Private errorMessage As String
    Private sourceKind As CodeSourceKind

    ''' <summary>
    ''' Filled only for customer cards (FormatA), and "" for every other format.
    ''' </summary>
    Public ReadOnly Property ParsedDescription() As String
        Get
            Return decodedText
        End Get
    End Property

    ''' <summary>
    ''' A Nothing code throws at the first StartsWith instead of returning False.
    ''' </summary>
    Public Function TryParseCode(ByVal code As String) As Boolean

        ' Reset first, so a failed read never leaves ids or texts from the previous code.
        ResetState()

        ' Tested on the raw code, before stripping. The packed decoders receive it to decide how
        ' to read letter case.
        Dim isLowerCase As Boolean = code.StartsWith("kin")
        If code.ToUpper().StartsWith(PrefixIn) Then
            ' KIN and KOUT need seven characters together: KIN12345KOUT becomes 12345. The last
            ' four characters are dropped without checking what they are.
            If code.Length < PrefixIn.Length + PrefixOut.Length Then
                errorMessage = Traducs.Traducs.Traduc(9580)
                Return False
            End If
            code = code.Substring(0, code.Length - PrefixOut.Length).Substring(PrefixIn.Length)
        End If

        ' Prefix tests use the upper-case copy, while the numeric substrings and the packed
        ' decoders use code as typed.
        Dim upperCode As String = code.ToUpper()
        currentFormat = CodeFormat.Unknown
        cardState = CardPaymentService.CardTransactionState.None

        ' Order decides overlaps: a code starting CL or EM is read as a customer or crono card
        ' even if the shop prefix begins the same way. A code starting with B reaches the packed
        ' forms only after every other test fails.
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
                ' Characters 2-7 are the customer id, so CL000123 followed by six more characters
                ' gives 123. Characters 8-13 go to aidc.
                If code.Length < regularLength Then
                    errorMessage = Traducs.Traducs.Traduc(9580)
                    Return False
                End If
                If Not Integer.TryParse(code.Substring(2, 6), primaryId) Then
                    errorMessage = Traducs.Traducs.Traduc(9581)
                    Return False
                End If
                ' An unreadable packed text gives "" here and does not reject the code.
                decodedText = cit.aidc(upperCode.Substring(8, 6))

            Case CodeFormat.FormatB
                ' EM000042 gives employee 42 with no second id (-1).
                If code.Length < cronoLength Then
                    errorMessage = Traducs.Traducs.Traduc(9580)
                    Return False
                End If
                If Not Integer.TryParse(code.Substring(2, 6), primaryId) Then
                    errorMessage = Traducs.Traducs.Traduc(9583)
                    Return False
                End If
                secondaryId = -1
                ' Only codes of 13 or more characters read a second id from 8-12. A failed parse
                ' leaves it at 0, since TryParse zeroes its output.
                If code.Length > 12 Then
                    Integer.TryParse(code.Substring(8, 5), secondaryId)
                End If

            Case CodeFormat.FormatD
                If code.Length < meterLength Then
                    errorMessage = Traducs.Traducs.Traduc(9580)
                    Return False
                End If
                ' The level is the single digit at 8 and must be 1 to 5.
                If Not Integer.TryParse(code.Substring(8, 1), primaryId) OrElse primaryId < 1 OrElse primaryId > 5 Then
                    errorMessage = Traducs.Traducs.Traduc(9584)
                    Return False
                End If
                Dim prefix As String = upperCode.Substring(0, 5)
                If prefix <> codePrefix Then
                    errorMessage = Traducs.Traducs.Traduc(9585)
                    Return False
                End If
                ' Characters 9-10 must equal the two-digit check of the prefix and level.
                If upperCode.Substring(9, 2) <> cit.aidb(prefix, primaryId) Then
                    errorMessage = Traducs.Traducs.Traduc(9587)
                    Return False
                End If
                Dim expiryText As String = ""
                ' Finds the first F anywhere in the raw code, prefix and VIP text included, that
                ' has six characters after it. DDMMYY becomes DD/MM/20YY.
                For position As Integer = 0 To code.Length - 7
                    If code.Substring(position, 1) = voucherDateChar Then
                        expiryText = code.Substring(position + 5, 2) & "/" & code.Substring(position + 3, 2) & "/20" & code.Substring(position + 1, 2)
                        Exit For
                    End If
                Next
                ' With no F, or a text IsDate rejects, the voucher has no expiry. Otherwise it
                ' fails only when the sale date is later than the expiry.
                If IsDate(expiryText) AndAlso referenceDate > CDate(expiryText) Then
                    errorMessage = String.Format(Traducs.Traducs.Traduc(22735), expiryText.ToString())
                    Return False
                End If

            Case CodeFormat.FormatC
                Dim validLength As Boolean = False
                ' Unlike the other cards, the length must be exactly 16, or exactly 18 when the
                ' month is included.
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
                ' Contains searches the whole code, so TC is tested before TA wherever either
                ' appears.
                If upperCode.Contains(PrefixTc) Then
                    cardType = CardPaymentService.CardTransactionState.TC
                ElseIf upperCode.Contains(PrefixTa) Then
                    cardType = CardPaymentService.CardTransactionState.TA
                End If
                ' The card id is characters 10-15.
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
                ' Characters 5-7 must equal the three-digit check built from prefix, card type and
                ' id.
                If upperCode.Substring(5, 3) <> cit.aidb(cardType, CDec(primaryId), cardPrefix) Then
                    errorMessage = Traducs.Traducs.Traduc(9587)
                    Return False
                End If
                Dim monthText As String
                ' Only an 18-character code carries the month, at 16-17; a 16-character code
                ' counts as month 00.
                If code.Length = rechargeExactLength Then
                    monthText = upperCode.Substring(16, 2)
                Else
                    monthText = "00"
                End If
                ' Only customer cards (TC) must match the expiry month on record for that
                ' customer. Anonymous cards skip this check.
                If cardType = CardPaymentService.CardTransactionState.TC AndAlso CInt(monthText) <> CInt(CustomerMaintenance.MesCaducidadTarjeta(CDec(primaryId))) Then
                    errorMessage = Traducs.Traducs.Traduc(17579)
                    Return False
                End If

            Case CodeFormat.Base1
                Dim customerId As Decimal = 0
                ' Unpacks the value after B1 and verifies its check. On failure errorMessage is
                ' set by cit.
                If Not cit.aidb(code, isLowerCase, codePrefix, customerId, errorMessage) Then
                    Return False
                End If
                primaryId = CInt(customerId)

            Case CodeFormat.Base2
                Dim subId As Decimal
                Dim mainId As Decimal
                ' As B1, but the value splits into a main id and a three-digit sub id.
                If Not cit.aidb(code, isLowerCase, codePrefix, subId, mainId, errorMessage) Then
                    Return False
                End If
                primaryId = CInt(mainId)
                secondaryId = CInt(subId)

            Case CodeFormat.Base3
                Dim decoded3 As Integer = CapaUtil.ClsConversorBases.ConvierteDesdeBase64(code.Substring(2), isLowerCase)
                ' The value is split at five digits, so 1200042 gives 12 and 42.
                primaryId = decoded3 \ 100000
                secondaryId = decoded3 Mod 100000

            Case CodeFormat.Base4
                Dim decoded4 As Integer = CapaUtil.ClsConversorBases.ConvierteDesdeBase64(code.Substring(2), isLowerCase)
                ' The value is split at three digits, so 12345 gives 12 and 345.
                primaryId = decoded4 \ 1000
                secondaryId = decoded4 Mod 1000

            Case CodeFormat.Base5
                ' The same three-digit split as B4, from a base-32 value.
                Dim decoded5 As Integer = CapaUtil.ClsConversorBases.ConvierteDesdeBase32(code.Substring(2))
                primaryId = decoded5 \ 1000
                secondaryId = decoded5 Mod 1000

            Case CodeFormat.Base6
                Dim decoded6 As Integer = CapaUtil.ClsConversorBases.ConvierteDesdeBase64(code.Substring(2), isLowerCase)
                primaryId = decoded6

            Case CodeFormat.Base7
                ' The range check runs only while AppConfig.eow.atie is set.
                If Not AppConfig.eow.atie Then
                    errorMessage = Traducs.Traducs.Traduc(17579)
                    Return False
                End If
                ' Characters 2-5 select a configured range. The rest of the code must lie from
                ' Desde to Hasta, both ends included. A non-numeric key fails with an empty message.
                Dim rangeKey As Integer = 0
                If Integer.TryParse(code.Substring(2, 4), rangeKey) Then
                    If Not AppConfig.eow.atif.ContainsKey(rangeKey) Then
                        errorMessage = Traducs.Traducs.Traduc(22736)
                        Return False
                    End If
                    Dim range As AppConfig.eow.eox = AppConfig.eow.atif(rangeKey)
                    Dim rangeValue As Integer = 0
                    ' For example, with Desde 100 and Hasta 200 for key 5, B70005150 gives key 5
                    ' and value 150 and is accepted.
                    If (Integer.TryParse(code.Substring(6), rangeValue) AndAlso Not (rangeValue < range.Desde)) And rangeValue <= range.Hasta Then
                        primaryId = rangeKey
                        secondaryId = rangeValue
                        ' Leaves the Select and goes on to the common success steps below.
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
                ' The whole code, 92 included, is kept as the wallet number.
                numericCode = code

            Case CodeFormat.FormatF
                ' Drops the leading P. Employees are searched first, and customers only when no
                ' employee matches.
                Dim personCode As String = code.Substring(1, code.Length - 1)
                Dim employeeId As Decimal = EmployeeMaintenance.BuscarEmpleadoPorPulsera(personCode)
                If employeeId > 0 Then
                    primaryId = CInt(employeeId)
                    sourceKind = CodeSourceKind.Keyboard
                Else
                    Dim customerResult As (Decimal, String, Boolean) = CustomerMaintenance.BuscarClientePorPulsera(personCode)
                    If customerResult.Item1 > 0 Then
                        primaryId = CInt(customerResult.Item1)
                        ' Item1 is the customer id and Item2 is compared with this shop's prefix.
                        ' When Item3 is set, the customer is treated as a customer card (TC) and
                        ' must belong to this shop.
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

        ' Also reached when a P code matches neither an employee nor a customer; the result is
        ' then True with primaryId 0 and no source kind.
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
    ''' Packed forms take the values 1-7 so that TryDetectBaseFormat can cast the digit after B
    ''' directly. The other formats sit at 101 and up so they never collide with those values.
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

    ' Whether the shop works with Jalterix (its customers' cards are read as any other card).
    Private usesJalterix As Boolean
    ' The card state found while reading the code: TC customer card, TA anonymous card.
    Private cardState As CardPaymentService.CardTransactionState

    ' Prefix of the seven packed forms: "B" and the form's digit ("B1" ... "B7").
    Private Const PrefixBase As String = "B"

    ''' <summary>
    ''' A parser for one terminal: localId is the terminal's Numero_Identificacion_Local, the
    ''' five-character prefix its recharge and VIP cards carry; fecha is the sale date vouchers
    ''' are checked against. The expected lengths follow the layouts TryParseCode reads.
    ''' </summary>
    Public Sub New(ByVal localId As String, ByVal hasJalterix As Boolean, ByVal fecha As Date)
        ' A Nothing id becomes "". The id is trimmed, upper-cased and cut to five characters to
        ' match the card prefixes.
        codePrefix = If(localId, "").Trim().ToUpper()
        If codePrefix.Length > 5 Then codePrefix = codePrefix.Substring(0, 5)
        usesJalterix = hasJalterix
        referenceDate = fecha
        ' CL + 6-digit id + 6 check characters.
        regularLength = 14
        ' EM + 6-digit id, optionally followed by a 5-digit second id.
        cronoLength = 8
        ' prefix(5) + check(3) + TC/TA(2) + id(6), and the same with the month (2) at the end.
        rechargeLength = 16
        rechargeExactLength = 18
        multiMonthLength = 18
        ' prefix(5) + VIP(3) + level(1) + check(2).
        meterLength = 11
        voucherDateChar = "F"
        voucherDateBase = "20"
        isInitialized = True
        ' Starts with no code read, as after a failed TryParseCode.
        ResetState()
    End Sub

    ''' <summary>Forgets the last code read.</summary>
    Private Sub ResetState()
        isParsed = False
        currentFormat = CodeFormat.Unknown
        cardState = CardPaymentService.CardTransactionState.None
        primaryId = 0
        secondaryId = 0
        numericCode = ""
        decodedText = ""
        errorMessage = ""
        ' 0 is not a CodeSourceKind value, so it stands for "no source found".
        sourceKind = 0
    End Sub

    ''' <summary>Regular customer card: CL + id + check.</summary>
    Private Function IsFormatA(ByVal code As String) As Boolean
        Return code.StartsWith(PrefixCustomer)
    End Function

    ''' <summary>Timed (crono) card of an employee: EM + id [+ second id].</summary>
    Private Function IsFormatB(ByVal code As String) As Boolean
        Return code.StartsWith(PrefixEmployee)
    End Function

    ''' <summary>Rechargeable customer card: this shop's prefix with TC at characters 8-9.</summary>
    Private Function IsFormatCType1(ByVal code As String) As Boolean
        ' The minimum length of 10 makes characters 8-9 exist before they are read.
        Return IsLocalCard(code, 10) AndAlso code.Substring(8, 2) = PrefixTc
    End Function

    ''' <summary>Rechargeable anonymous card: this shop's prefix with TA at characters 8-9.</summary>
    Private Function IsFormatCType2(ByVal code As String) As Boolean
        Return IsLocalCard(code, 10) AndAlso code.Substring(8, 2) = PrefixTa
    End Function

    ''' <summary>VIP voucher: this shop's prefix followed by VIP.</summary>
    Private Function IsFormatD(ByVal code As String) As Boolean
        ' The minimum length of 8 makes characters 5-7 exist.
        Return IsLocalCard(code, 8) AndAlso code.Substring(5, 3) = PrefixVip
    End Function

    ''' <summary>Wallet (monedero) code: starts with 92.</summary>
    Private Function IsFormatE(ByVal code As String) As Boolean
        ' Receives the raw code; digits do not depend on case.
        Return code.StartsWith(PrefixWallet)
    End Function

    ''' <summary>A person's own code (employee or customer) after a P.</summary>
    Private Function IsFormatF(ByVal code As String) As Boolean
        ' A lone P is rejected, so the person code read later is never empty.
        Return code.Length > 1 AndAlso code.StartsWith(PrefixP)
    End Function

    Private Function IsLocalCard(ByVal code As String, ByVal minLength As Integer) As Boolean
        ' Always False when the shop prefix has fewer than five characters.
        Return codePrefix.Length = 5 AndAlso code.Length >= minLength AndAlso code.StartsWith(codePrefix)
    End Function

    ''' <summary>The packed forms: B and the form's digit (1 to 7), then the packed value.</summary>
    Private Function TryDetectBaseFormat(ByVal code As String, ByRef format As CodeFormat) As Boolean
        ' Needs at least one character after B and the digit.
        If code.Length < 3 OrElse Not code.StartsWith(PrefixBase) Then Return False
        Dim digit As Integer
        If Not Integer.TryParse(code.Substring(1, 1), digit) OrElse digit < 1 OrElse digit > 7 Then Return False
        ' The digit is one of the enum values 1 to 7, so the cast always names a packed form.
        format = CType(digit, CodeFormat)
        Return True
    End Function

    ''' <summary>
    ''' The check characters of the cards and the packed forms. A check is a weighted sum of the
    ''' characters of what it guards; packed values are written in base 60 (ClsConversorBases),
    ''' the last two decimal digits of the value being its check.
    ''' </summary>
    Private NotInheritable Class cit

        ''' <summary>
        ''' Sums each character's code times its 1-based position, modulo 99991. For example AB
        ''' gives 65 × 1 + 66 × 2 = 197. Taking the modulo at every step keeps the total small.
        ''' </summary>
        Private Shared Function Checksum(ByVal text As String) As Integer
            Dim total As Integer = 0
            For i As Integer = 0 To text.Length - 1
                total = (total + AscW(text(i)) * (i + 1)) Mod 99991
            Next
            Return total
        End Function

        ''' <summary>The text packed in the six check characters of a regular card ("" if they are not base 60).</summary>
        Public Shared Function aidc(ByVal packed As String) As String
            Try
                ' Only format and overflow errors give "". Any other exception reaches the caller.
                Return ClsConversorBases.ConvierteDesdeBase60(packed, False).ToString()
            Catch ex As FormatException
                Return ""
            Catch ex As OverflowException
                Return ""
            End Try
        End Function

        ''' <summary>Check (2 digits) of a VIP voucher of a level.</summary>
        Public Shared Function aidb(ByVal prefix As String, ByVal level As Integer) As String
            ' The level is appended to the prefix before summing: ABCDE and level 3 sum ABCDE3,
            ' and the last two digits are kept as a zero-padded pair.
            Return (Checksum(prefix & level.ToString()) Mod 100).ToString("00")
        End Function

        ''' <summary>Check (3 digits) of a rechargeable card.</summary>
        Public Shared Function aidb(ByVal cardType As CardPaymentService.CardTransactionState, ByVal id As Decimal, ByVal prefix As String) As String
            ' The card type enters as its integer value and the id without decimals. The last
            ' three digits are kept, zero-padded.
            Return (Checksum(prefix & CInt(cardType).ToString() & Decimal.Truncate(id).ToString()) Mod 1000).ToString("000")
        End Function

        ''' <summary>Packed customer (B1): id and check.</summary>
        Public Shared Function aidb(ByVal code As String, ByVal lowerCase As Boolean, ByVal prefix As String, ByRef customerId As Decimal, ByRef errorMessage As String) As Boolean
            Dim value As Integer
            If Not Unpack(code, lowerCase, prefix, value, errorMessage) Then Return False
            customerId = value
            Return True
        End Function

        ''' <summary>Packed customer and sub-card (B2): main id, 3-digit sub id and check.</summary>
        Public Shared Function aidb(ByVal code As String, ByVal lowerCase As Boolean, ByVal prefix As String, ByRef subId As Decimal, ByRef mainId As Decimal, ByRef errorMessage As String) As Boolean
            Dim value As Integer
            If Not Unpack(code, lowerCase, prefix, value, errorMessage) Then Return False
            ' The sub id is the last three decimal digits of the value and the main id is the
            ' rest.
            mainId = value \ 1000
            subId = value Mod 1000
            Return True
        End Function

        Private Shared Function Unpack(ByVal code As String, ByVal lowerCase As Boolean, ByVal prefix As String, ByRef value As Integer, ByRef errorMessage As String) As Boolean
            Dim packed As Integer
            Try
                ' Skips the B and the form's digit.
                packed = ClsConversorBases.ConvierteDesdeBase60(code.Substring(2), lowerCase)
            Catch ex As FormatException
                errorMessage = Traducs.Traducs.Traduc(9581)
                Return False
            Catch ex As OverflowException
                errorMessage = Traducs.Traducs.Traduc(9581)
                Return False
            End Try
            ' The last two decimal digits are the check. Packed value 1234567 gives id 12345, and
            ' 67 must equal the sum of prefix & "12345" modulo 100. A code packed with another
            ' shop's prefix therefore fails here.
            value = packed \ 100
            If packed Mod 100 <> Checksum(prefix & value.ToString()) Mod 100 Then
                errorMessage = Traducs.Traducs.Traduc(9587)
                Return False
            End If
            Return True
        End Function
    End Class

End Class
