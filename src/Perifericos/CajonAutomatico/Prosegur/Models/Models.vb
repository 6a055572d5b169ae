' Defines the request bodies sent to the middleware service, the shapes of its success and error
' replies, and Respuesta, a read-only result built from them. The request and reply classes are
' plain property bags. Several reuse others by inheritance: Dispense and Refund carry every Sale
' field, and StatusOkResponse carries every sale and dispense total. Respuesta is filled only
' through its constructors. The success constructors take totals and optional ExtraData, while the
' error constructors take a code and text and may append the amounts involved.
Namespace CajonAutomatico.Prosegur.Models

''' <summary>
''' All fields are ReadOnly with defaults, so anything a constructor does not set stays False, empty
''' or zero.
''' </summary>
Public Class Respuesta
    Public ReadOnly Ok As Boolean = False
    Public ReadOnly CodError As String = ""
    Public ReadOnly DescError As String = ""

    Public ReadOnly TotalDesposited As Decimal = 0
    Public ReadOnly TotalDispensed As Decimal = 0
    Public ReadOnly TotalNotDispensed As Decimal = 0
    Public ReadOnly TotalRefund As Decimal = 0

    Public ReadOnly OrderId As String = ""
    Public ReadOnly ExtraData As ExtraData = Nothing

    ''' <summary>
    ''' Success after a sale or dispense. OrderId is read through ?. so it becomes Nothing, not the
    ''' empty default, when no extra data is given.
    ''' </summary>
    Public Sub New(dispensed As Decimal, notdispensed As Decimal, Optional deposited As Decimal = 0, Optional xtraData As ExtraData = Nothing)
        Ok = True
        TotalDesposited = deposited
        TotalDispensed = dispensed
        TotalNotDispensed = notdispensed

        OrderId = xtraData?.orderId
        ExtraData = xtraData
    End Sub

    ''' <summary>
    ''' Success after a refund. Among the totals, only TotalRefund is set, and the others stay zero.
    ''' </summary>
    Public Sub New(refund As Decimal, Optional xtraData As ExtraData = Nothing)
        Ok = True
        TotalRefund = refund

        OrderId = xtraData?.orderId
        ExtraData = xtraData
    End Sub

    ''' <summary>
    ''' Amounts are treated as hundredths. For example, a dispensed value of 1250 adds the line
    ''' "Dispensado: 12.50", with the separator following the current culture. A zero amount adds no
    ''' line.
    ''' </summary>
    Public Sub New(codErr As String, cadErr As String, dispensed As Decimal, notdispensed As Decimal, Optional deposited As Decimal = 0)
        Ok = False
        CodError = codErr
        TotalDesposited = deposited
        TotalDispensed = dispensed
        TotalNotDispensed = notdispensed
        DescError = cadErr

        ' Lines are appended in this order: deposited, dispensed, not dispensed, each after a
        ' CRLF.
        If deposited <> 0 Then DescError += vbCrLf + String.Format("Introducido: {0:0.00}", deposited / 100)
        If dispensed <> 0 Then DescError += vbCrLf + String.Format("Dispensado: {0:0.00}", dispensed / 100)
        If notdispensed <> 0 Then DescError += vbCrLf + String.Format("No dispensado: {0:0.00}", notdispensed / 100)
    End Sub

    Public Sub New(codErr As String, cadErr As String)
        Ok = False
        CodError = codErr
        DescError = cadErr
    End Sub

    ''' <summary>
    ''' Error with text only. CodError stays empty, so callers cannot tell it apart by code.
    ''' </summary>
    Public Sub New(cadErr As String)
        Ok = False
        DescError = cadErr
    End Sub
End Class

<Serializable()>
Public Class Login
    Public Property userName As String = ""
    Public Property password As String = ""
End Class
<Serializable()>
Public Class LoginOkResponse
    Property result As String
    Property token As String
End Class
<Serializable()>
Public Class LoginErrorResponse
    Property codigoError As String
    Property result As String
    Property messageError As String
End Class
''' <summary>
''' Amount is a whole Integer, and currency defaults to the euro code from Constants.
''' </summary>
<Serializable()>
Public Class Sale
    Property deviceId As String = ""
    Property operationId As String = ""
    Property posId As String = ""
    Property amount As Integer = 0
    Property currency As String = Constants.Currency_Euro
End Class
''' <summary>
''' Adds the deposited total to result, totalDispensed, totalNotDispensed and extraData inherited
''' from the dispense reply.
''' </summary>
<Serializable()>
Public Class SaleOkResponse : Inherits DispenseOkResponse

    Property totalDeposited As Integer

End Class
<Serializable()>
Public Class GenericErrorResponse
    Property result As String
    Property messageError As String
End Class
<Serializable()>
Public Class CancelSale
    Public Property deviceId As String = ""
    Property operationId As String = ""
    Property posId As String = ""
End Class
<Serializable()>
Public Class CancelSaleOkResponse
    Property result As String
End Class

''' <summary>
''' Has exactly the fields of Sale with nothing added, but is kept as its own type.
''' </summary>
<Serializable()>
Public Class Dispense : Inherits Sale
End Class

<Serializable()>
Public Class DispenseOkResponse
    Property result As String
    Property totalDispensed As Integer
    Property totalNotDispensed As Integer
    Property extraData As ExtraData

End Class

''' <summary>
''' Carries every Sale field plus an orderId.
''' </summary>
<Serializable()>
Public Class Refund : Inherits Sale
    Public Property orderId As String = ""
End Class

<Serializable()>
Public Class RefundOkResponse
    Property result As String
    Property totalRefund As Integer
    Property extraData As ExtraData
End Class

''' <summary>
''' Through SaleOkResponse and DispenseOkResponse this reply also carries result, all three totals
''' and extraData, along with a status string and a list of per-currency amounts.
''' </summary>
<Serializable()>
Public Class StatusOkResponse : Inherits SaleOkResponse
    Property statusSale As String
    Property amountStatusDetails As List(Of PaymentDetail)
End Class

''' <summary>
''' Its orderId is the value Respuesta copies into its own OrderId field.
''' </summary>
<Serializable()>
Public Class ExtraData
    Property orderId As String
    Property cardBrand As String
    Property cardLast4 As String
    Property cardReadMethod As String
    Property cardExpiration As String
End Class

<Serializable()>
Public Class PaymentDetail
    Property amount As Integer
    Property currency As String
    Property totalCurrency As Integer
End Class

End Namespace
