Imports System.Net.Http
Imports VellaLio.Taxes.SharedRenverelNet
Imports CapaDatosProcesos.Dojo.Model
Imports GuestPayData
Imports Newtonsoft.Json.Linq

Partial Public Class PaymentsenseGateway
    Inherits GatewayBase

    Private _impresora As IDevicePrinter
    ''' <summary>
    ''' RespuestaStartTransaction.location points under this host, followed by the request id.
    ''' </summary>
    Public Const GatewayHost As String = "connect.paymentsense.cloud"
    Public Const TerminalId As String = "SP703Q95"
    Private ReadOnly _apiKey As String
    Private _intentos As Integer
    Private _datosPago As PaymentGatewayManager.PaymentData

    Private _tipoPasarela As PaymentGatewayManager.TipoPasarela
    Private _log As CapaUtil.ILog
    Private _forzarCierre As Boolean

    ''' <summary>
    ''' Read-only fields are set once when the gateway is built and shared by every request it
    ''' sends.
    ''' </summary>
    Private ReadOnly _jsonSettings As Newtonsoft.Json.JsonSerializerSettings
    Private ReadOnly _headers As Net.WebHeaderCollection
    Private _baseUri As Uri
    Private _transactionUri As Uri

    Private _tablesServer As DojoTablesServer

    ''' <summary>
    ''' Fixed for the life of the instance, so switching between test and live needs a new gateway.
    ''' </summary>
    Private ReadOnly _modoPruebas As Boolean
End Class
