''' <summary>
''' Two flags, one for allowing orders and one for allowing delivery.
''' </summary>
Public Class OrderOptions
    Public Property AllowOrders As Boolean
    Public Property AllowDelivery As Boolean
End Class
