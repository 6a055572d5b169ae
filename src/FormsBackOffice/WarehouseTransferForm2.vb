' Declares one private string field on this partial class.
Partial Public Class WarehouseTransferForm2

    ''' <summary>
    ''' Starts as Nothing, not an empty string, until something assigns it.
    ''' </summary>
    Private sArticuloTraspaso As String

End Class
