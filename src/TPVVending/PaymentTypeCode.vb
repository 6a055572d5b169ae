''' <summary>
''' What a read card is, what it is read for and when a card payment is charged.
''' </summary>
Public Class PaymentTypeCode

    Public Enum Code
        Other = 0
        PrepaidCard = 1
    End Enum

    ''' <summary>
    ''' Sale: the card pays the order (its balance must cover it). Recharge: the card is topped up.
    ''' </summary>
    Public Enum Mode
        Sale = 0
        Recharge = 1
    End Enum

    ''' <summary>
    ''' AlGuardar: the card is charged when the document is saved.
    ''' </summary>
    Public Enum ConPagosEnTarjetas
        AlGuardar = 0
    End Enum

End Class
