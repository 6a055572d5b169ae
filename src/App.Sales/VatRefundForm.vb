' Stores a ticket's total, date, found flag and VAT refund code as form fields.
Partial Public Class VatRefundForm
    Private ticketTotal As Decimal
    Private ticketDate As Date
    Private ticketFound As Boolean
    Private vatRefundCode As String
End Class
