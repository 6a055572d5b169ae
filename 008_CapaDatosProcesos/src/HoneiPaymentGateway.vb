Imports CapaUtil
Imports Newtonsoft.Json

Partial Public Class HoneiPaymentGateway
    Inherits GatewayBase

    Private _printer As IDevicePrinter

    ''' <summary>
    ''' Both base URLs end in a slash so that relative paths resolve under v1. Without the slash,
    ''' combining with Uri would replace the v1 segment.
    ''' </summary>
    Public Const ProductionBaseUrl As String = "https://api.honei.app/v1/"
    Public Const StagingBaseUrl As String = "https://staging.api.honei.app/v1/"
    Public Const ApiToken As String = "YOUR_HONEI_API_TOKEN"

    Private ReadOnly _baseUrl As String
    Private _operationId As Integer
    Private _currentResult As PaymentGatewayManager.PaymentData
    Private _gatewayType As PaymentGatewayManager.TipoPasarela
    Private _log As ILog
    Private _cancelled As Boolean
    Private ReadOnly _jsonSettings As JsonSerializerSettings
    Private ReadOnly _headers As System.Net.WebHeaderCollection
    Private ReadOnly _paymentsUri As Uri
    Private ReadOnly _refundsUri As Uri

    ''' <summary>
    ''' Write-only: the printer can be assigned from outside but never read back.
    ''' </summary>
    Public Overrides WriteOnly Property Printer As IDevicePrinter
        Set(value As IDevicePrinter)
            _printer = value
        End Set
    End Property

    Public Overrides ReadOnly Property GatewayType As PaymentGatewayManager.TipoPasarela
        Get
            Return _gatewayType
        End Get
    End Property

    Public Overrides ReadOnly Property CurrentResult As PaymentGatewayManager.PaymentData
        Get
            Return _currentResult
        End Get
    End Property
End Class
