Public MustInherit Class SalesDocumentBase
    ''' <summary>
    ''' Private, so derived documents cannot see these fields.
    ''' </summary>
    Private _adjustedAmount As Decimal
    Private _roundingAmount As Decimal
    Private _taxDescription As String
    Private _notes As String
    Private _creditLimit As Decimal
End Class
