''' <summary>
''' Merchant identifiers and credentials: merchant and terminal ids, currency, store code, user,
''' password and signature.
''' </summary>
Public Class MerchantInfo

    Private _merchantId As String
    Private _terminalId As String
    Private _currency As String
    Private _storeCode As String
    Private _userName As String
    Private _password As String
    Private _signature As String


End Class
