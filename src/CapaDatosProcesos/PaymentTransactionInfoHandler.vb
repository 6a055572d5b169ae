Imports BrabeRo.WebLink_Comandos_InOut
Imports CapaDatosProcesos.PasarelasPago.EcopaynetWeb.Resultados
Imports CapaDatosProcesos.PasarelasPago.MultiSafePayWeb.Resultados
Imports CapaDatosProcesos.PasarelasPago.PayTef.Resultados
Imports CapaDatosProcesos.PasarelasPago.RedSys.Resultados

Partial Public Class PaymentTransactionInfoHandler
    Implements IResultSet(Of PaymentTransactionInfoHandler.PaymentProcessStep, GatewayTransactionInfo)

    ''' <summary>
    ''' Backing values run 0 to 4 without gaps; anything that stores or exchanges a step as its
    ''' Integer value depends on these numbers staying put.
    ''' </summary>
    Public Enum PaymentProcessStep As Integer
        ''' <summary>
        ''' Initial is 0, which is the default value of any PaymentProcessStep, so a field or
        ''' variable of this type that is never assigned reads as Initial.
        ''' </summary>
        Initial = 0
        Pending = 1
        Authorized = 2
        Settled = 3
        Closed = 4
    End Enum

    ''' <summary>
    ''' ReadOnly, so it can be set only where declared or in a constructor;
    ''' FillPaymentTransactionInfo below never reads it.
    ''' </summary>
    Private ReadOnly _pasoProceso As PaymentProcessStep
    ''' <summary>
    ''' FillPaymentTransactionInfo reads both bdjh, to choose the gateway branch, and bdjg, the
    ''' result object it casts; if this field is Nothing, the Select Case throws
    ''' NullReferenceException before salida is touched.
    ''' </summary>
    Private ReadOnly _infoPasarela As GatewayTransactionInfo

    '''-------------------------------------------------------------------------------------------------
    ''' <summary>   Processes this object. </summary>
    Public Sub FillPaymentTransactionInfo(ByVal salida As xwsOutputPaymentGetTransactionInfo)
        ' Picks the mapping by gateway type. Each branch casts bdjg to that gateway's result
        ' class, so the two must agree or CType throws InvalidCastException. A gateway type with
        ' no branch leaves salida.PaymentTransactionInfo as it was.
        Select Case _infoPasarela.bdjh

            ' PayTef is the only branch that fills every card field and maps the gateway's text
            ' values for operation type, payment method and status; it never sets
            ' TransactionParameters, which keeps the default of a new Payment_TransactionInfo.
            Case EnumPaymentGatewayType.PayTef
                ' If the cast fails, the exception leaves the output untouched, because the next
                ' line, which replaces salida.PaymentTransactionInfo, never runs; the other three
                ' branches behave the same way.
                Dim payTefInfo As PayTef_InformacionTransaccion = CType(_infoPasarela.bdjg, PayTef_InformacionTransaccion)
                ' Each branch builds a fresh record rather than updating the one salida already
                ' holds, so no field from a previous call survives into this result.
                salida.PaymentTransactionInfo = New Payment_TransactionInfo()
                With salida.PaymentTransactionInfo
                    ' CardResult is never Nothing here: a missing PayTef card result becomes an
                    ' empty Payment_CardResult.
                    .CardResult = If(payTefInfo.cardResult Is Nothing, New Payment_CardResult(), New Payment_CardResult() With {
                        .CardBIN = payTefInfo.cardResult.cardBIN,
                        .CardLastDigits = payTefInfo.cardResult.cardLastDigits,
                        .CardTypeCode = payTefInfo.cardResult.cardTypeCode,
                        .DsMerchantOrder = payTefInfo.cardResult.dsMerchantOrder,
                        .ErrorCode = payTefInfo.cardResult.errorCode,
                        .IsDCC = payTefInfo.cardResult.isDCC,
                        .OperationCommission = payTefInfo.cardResult.operationCommission,
                        .PaymentID = payTefInfo.cardResult.paytefID,
                        .ProcessorTextValue = payTefInfo.cardResult.processorTextValue,
                        .PucAuthCode = payTefInfo.cardResult.pucAuthCode,
                        .ResultCode = payTefInfo.cardResult.resultCode,
                        .ResultReason = payTefInfo.cardResult.resultReason,
                        .SessionDate = payTefInfo.cardResult.sessionDate})
                    ' These four values are assigned straight from the PayTef result with no null,
                    ' range or format check.
                    .Expired = payTefInfo.expired
                    .IsTesting = payTefInfo.isTesting
                    .MerchantCode = payTefInfo.merchantCode
                    .MerchantCSB = payTefInfo.merchantCSB
                    ' Any opType other than exactly "sale", including Nothing or different casing,
                    ' is reported as a refund.
                    .OperationType = If(payTefInfo.opType = "sale", EnumPaymentOperationType.Sale, EnumPaymentOperationType.Refund)
                    ' Only the exact string "card" maps to Card; everything else becomes Unknown.
                    .PaymentMethod = If(payTefInfo.paymentMethod = "card", EnumPaymentMethod.Card, EnumPaymentMethod.Unknown)
                    .RequestID = payTefInfo.requestID
                    .SessionUUID = payTefInfo.sessionUUID
                    ' success is nullable, and a missing value counts as failure.
                    .Success = If(payTefInfo.success, payTefInfo.success.Value, False)
                    ' The amount goes through with no conversion or rounding here; RedSys,
                    ' EcopaynetWeb and MultiSafePayWeb likewise pass their own amounts through
                    ' unchanged.
                    .TransactionAmount = payTefInfo.transactionAmount
                    .TransactionReference = payTefInfo.transactionReference
                    .TransactionUri = payTefInfo.TransactionUri
                End With

                ' Status strings are compared case-sensitively. An unlisted or missing status sets
                ' nothing, so Status keeps the default of a new Payment_TransactionInfo.
                Select Case payTefInfo.status
                    Case "choosingDCC"
                        salida.PaymentTransactionInfo.Status = EnumPaymentStatus.ChoosingDCC
                    Case "pending"
                        salida.PaymentTransactionInfo.Status = EnumPaymentStatus.Pending
                    Case "waitingForUser"
                        salida.PaymentTransactionInfo.Status = EnumPaymentStatus.WaitingForUser
                    ' The statuses "3DsMethod" and "3DsChallenge" begin with a digit, which no
                    ' enum member name may do, so they map to members spelled ThreeDs.
                    Case "3DsMethod"
                        salida.PaymentTransactionInfo.Status = EnumPaymentStatus.ThreeDsMethod
                    Case "3DsChallenge"
                        salida.PaymentTransactionInfo.Status = EnumPaymentStatus.ThreeDsChallenge
                    Case "authorizing"
                        salida.PaymentTransactionInfo.Status = EnumPaymentStatus.Authorizing
                    Case "executing"
                        salida.PaymentTransactionInfo.Status = EnumPaymentStatus.Executing
                    Case "finished"
                        salida.PaymentTransactionInfo.Status = EnumPaymentStatus.Finished
                End Select

            ' RedSys fills no card data, merchant CSB or transaction reference, and always reports
            ' a card sale. It is the only branch that passes through TransactionParameters.
            Case EnumPaymentGatewayType.RedSys
                ' Reads seven properties and two methods of the RedSys result; every other output
                ' field in this branch is a fixed value set in the With block.
                Dim redSysInfo As RedSys_InformacionTransaccion = CType(_infoPasarela.bdjg, RedSys_InformacionTransaccion)
                salida.PaymentTransactionInfo = New Payment_TransactionInfo()
                With salida.PaymentTransactionInfo
                    .CardResult = New Payment_CardResult()
                    ' Expired is fixed to False for RedSys and EcopaynetWeb, whereas PayTef takes
                    ' expired from its result and MultiSafePayWeb uses IsSettled().
                    .Expired = False
                    .IsTesting = redSysInfo.isTesting
                    .MerchantCode = redSysInfo.merchantCode
                    .MerchantCSB = ""
                    .OperationType = EnumPaymentOperationType.Sale
                    .PaymentMethod = EnumPaymentMethod.Card
                    .RequestID = redSysInfo.requestID
                    .SessionUUID = redSysInfo.sessionUUID
                    ' Success comes from a method on the gateway result, called once; EcopaynetWeb
                    ' and MultiSafePayWeb call a method of the same name on theirs.
                    .Success = redSysInfo.__n5989eab3da2adea1147e80bd()
                    .TransactionAmount = redSysInfo.transactionAmount
                    .TransactionReference = ""
                    .TransactionUri = redSysInfo.TransactionUri
                    ' Assigned directly from the RedSys result; EcopaynetWeb and MultiSafePayWeb
                    ' instead get a new, empty Dictionary(Of String, String), and PayTef leaves
                    ' the default.
                    .TransactionParameters = redSysInfo.TransactionParameters
                End With
                ' Status is set only here. Otherwise it keeps the default of the new record.
                If redSysInfo.__n8cea8047abace27850a57669() Then
                    salida.PaymentTransactionInfo.Status = EnumPaymentStatus.WaitingForUser
                End If

            ' Follows the RedSys mapping except that TransactionParameters starts empty and a
            ' gateway error message can replace the blank card result.
            Case EnumPaymentGatewayType.EcopaynetWeb
                Dim ecopaynetInfo As EcopaynetWeb_InformacionTransaccion = CType(_infoPasarela.bdjg, EcopaynetWeb_InformacionTransaccion)
                salida.PaymentTransactionInfo = New Payment_TransactionInfo()
                With salida.PaymentTransactionInfo
                    .CardResult = New Payment_CardResult()
                    .Expired = False
                    .IsTesting = ecopaynetInfo.IsTesting
                    .MerchantCode = ecopaynetInfo.MerchantCode
                    .MerchantCSB = ""
                    .OperationType = EnumPaymentOperationType.Sale
                    .PaymentMethod = EnumPaymentMethod.Card
                    .RequestID = ecopaynetInfo.requestID
                    .SessionUUID = ecopaynetInfo.SessionUUID
                    .Success = ecopaynetInfo.__n5989eab3da2adea1147e80bd()
                    .TransactionAmount = ecopaynetInfo.TransactionAmount
                    .TransactionReference = ""
                    .TransactionUri = ecopaynetInfo.TransactionUri
                    .TransactionParameters = New Dictionary(Of String, String)()
                End With
                ' An error message replaces the whole card result with one that carries only
                ' ResultReason.
                If Not String.IsNullOrEmpty(ecopaynetInfo.MensajeError) Then
                    ' For example, MensajeError "Declined" yields a CardResult with ResultReason
                    ' "Declined" and every other field at the default of a new Payment_CardResult;
                    ' an empty string is treated like Nothing and keeps the blank result.
                    salida.PaymentTransactionInfo.CardResult = New Payment_CardResult() With {.ResultReason = ecopaynetInfo.MensajeError}
                End If
                ' The only status this branch can set; when the method returns False, Status keeps
                ' the new record's default.
                If ecopaynetInfo.__n8cea8047abace27850a57669() Then
                    salida.PaymentTransactionInfo.Status = EnumPaymentStatus.WaitingForUser
                End If

            ' Like EcopaynetWeb, plus two rules of its own: Expired comes from IsSettled() and a
            ' finished transaction can report Finished.
            Case EnumPaymentGatewayType.MultiSafePayWeb
                Dim multiSafePayInfo As MultiSafePayWeb_InformacionTransaccion = CType(_infoPasarela.bdjg, MultiSafePayWeb_InformacionTransaccion)
                salida.PaymentTransactionInfo = New Payment_TransactionInfo()
                With salida.PaymentTransactionInfo
                    .CardResult = New Payment_CardResult()
                    ' Expired takes the value of IsSettled().
                    .Expired = multiSafePayInfo.IsSettled()
                    .IsTesting = multiSafePayInfo.IsTesting
                    .MerchantCode = multiSafePayInfo.MerchantCode
                    .MerchantCSB = ""
                    .OperationType = EnumPaymentOperationType.Sale
                    .PaymentMethod = EnumPaymentMethod.Card
                    .RequestID = multiSafePayInfo.requestID
                    .SessionUUID = multiSafePayInfo.SessionUUID
                    .Success = multiSafePayInfo.__n5989eab3da2adea1147e80bd()
                    .TransactionAmount = multiSafePayInfo.TransactionAmount
                    .TransactionReference = ""
                    .TransactionUri = multiSafePayInfo.TransactionUri
                    .TransactionParameters = New Dictionary(Of String, String)()
                End With
                ' Same error rule as EcopaynetWeb: a non-empty MensajeError discards the blank
                ' CardResult built above.
                If Not String.IsNullOrEmpty(multiSafePayInfo.MensajeError) Then
                    salida.PaymentTransactionInfo.CardResult = New Payment_CardResult() With {.ResultReason = multiSafePayInfo.MensajeError}
                End If
                ' Order matters: the check below runs last, so WaitingForUser overrides Finished
                ' when both hold.
                If multiSafePayInfo.TransactionFinished Then
                    ' Trace: TransactionFinished True with the next check False ends as Finished;
                    ' both True ends as WaitingForUser; both False keeps the default status.
                    salida.PaymentTransactionInfo.Status = EnumPaymentStatus.Finished
                End If
                If multiSafePayInfo.__n8cea8047abace27850a57669() Then
                    salida.PaymentTransactionInfo.Status = EnumPaymentStatus.WaitingForUser
                End If

        End Select
    End Sub

End Class
