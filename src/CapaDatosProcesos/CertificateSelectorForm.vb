''' <summary>
''' State of a certificate selector: its certificate list, chosen entry and row, validity and expiry
''' filters, accept and cancel flags.
''' </summary>
Public Class CertificateSelectorForm
    Private _isLoading As Boolean
    Private _onlyValidCertificates As Boolean
    Private _selectedRowIndex As Integer
    Private _showExpired As Boolean
    Private _accepted As Boolean
    Private _cancelled As Boolean
    Private _certificates As List(Of SelectorCertificadoFC)
    Private _selectedCertificate As SelectorCertificadoFC
End Class
