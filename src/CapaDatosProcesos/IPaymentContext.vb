' Describes what a payment step can read about the charge in progress: the total, the amount
' tendered, the currency and the special method kind. It also gives flags for refund, credit,
' deferral, tax, rounding and confirmation, along with the payment mode and a reference. Three
' queries return PaymentLine lists for charges, card payments and account movements.
Imports CapaUtil.ModTiposTpv

Public Interface IPaymentContext

    ReadOnly Property Total As Decimal
    ReadOnly Property Tendered As Decimal
    ReadOnly Property Currency As String
    ReadOnly Property SpecialType As TiposFPEspeciales
    ReadOnly Property IsRefund As Boolean
    ReadOnly Property IsCredit As Boolean
    ReadOnly Property IsDeferred As Boolean
    ReadOnly Property IsTaxable As Boolean
    ReadOnly Property IsRounded As Boolean
    ReadOnly Property Mode As IPaymentContext.PaymentMode
    ReadOnly Property Reference As String
    ReadOnly Property IsConfirmed As Boolean

    Function QueryCharges(Importe As Decimal, ImporteEntregado As Decimal, ImportePendiente As Decimal) As List(Of PaymentLine)
    Function QueryCardPayments(Importe As Decimal, Referencia As String, CodAutorizacion As String) As List(Of PaymentLine)
    Function QueryAccountMovements(Cuenta As String, Importe As Decimal) As List(Of PaymentLine)

    Enum PaymentMode
        Cash = 0
        Card = 1
        Other = 2
        ''' <summary>
        ''' Methods that only take sales (positive amounts) or only refunds (negative amounts).
        ''' </summary>
        Ticket = 3
        Abono = 4
    End Enum

End Interface
