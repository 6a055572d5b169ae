Partial Public Class CyteviaPayDeskGateway : Inherits PaylinkGatewayBase

    Private initialized As Boolean
    Private payDesk As Perifericos.HAL_CyteviaPayDesk
    Private amount As Decimal 'Para no tener que llamar múltiples veces a GetAmount desde el payDesk
    Private currencyCode As String 'Para no tener que llamar múltiples veces a GetCurrencyCode desde el payDesk

    ''' <summary>
    ''' Shared, so a single reference is seen by every CyteviaPayDeskGateway instance in the process.
    ''' It is Nothing until assigned.
    ''' </summary>
    Private Shared sharedPayDesk As [Perifericos].HAL_CyteviaPayDesk = Nothing


    Public Overrides Property Response As IPaymentGateway

    Public Overrides ReadOnly Property IsReady As Boolean

End Class
