Public Class CustomerData
    Private _priceRules As PriceRules

    ''' <summary>
    ''' Datos del cliente.
    ''' </summary>
    Public Class CustomerInfo
        Public Property Name As String
        Public Property Surname As String
        Public Property Address As String
        Public Property City As String
        Public Property PostalCode As String
        Public Property Phone As String
        Public Property Email As String
        Public ReadOnly Property FullName As String
    End Class
End Class
