''' <summary>
''' Serializable record of a finished card payment: distributor code, transaction ID and amount
''' paid.
''' </summary>
<Serializable()>
Public Class PagoTarjetaFinalizado

    Public Property CodigoDistribuidor As Integer
    Public Property ID_Transaccion As String
    Public Property TotalPagado As Decimal

End Class
