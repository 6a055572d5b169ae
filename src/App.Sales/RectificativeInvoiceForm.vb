''' <summary>
''' Holds the form's state in private fields: found and accepted flags, plus an invoice's total,
''' date, series, number and client code.
''' </summary>
Public Class RectificativeInvoiceForm
#Region " Variables "
    Private _invoiceFound As Boolean
    Private _invoiceTotal As Decimal
    Private _invoiceDate As Date
    Private _accepted As Boolean
    Private _invoiceSeries As String
    Private _invoiceNumber As String
    Private _clientCode As String
#End Region
End Class
