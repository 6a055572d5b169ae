Imports CapaDatos
Imports CapaDatos_Gestion
Imports CapaDatos_Stocks
Imports System.Collections.ObjectModel
Imports System.Net.Http
Imports System.Net.Http.Json
Imports System.Text.Json
Imports System.Text.Json.Serialization
Imports PasarelasModel.GlobalPayments

Imports CapaUtil

Imports CapaDatosProcesos.PasarelasPago.Impresion


#Region "GlobalPayments"

Partial Public Class GlobalPaymentsGateway
    Inherits GatewayBase

    ''' <summary>
    ''' Respuestas de Global Webpayment
    ''' </summary>
    Private ReadOnly ResultadosGWP As ReadOnlyDictionary(Of Integer, String)

    Private ReadOnly CancelStatus As ReadOnlyDictionary(Of Integer, String)

    Private _printer As IDevicePrinter

    Private _currentResult As PaymentGatewayManager.PaymentData

    Private ReadOnly Web_request_timeout_ModoMulti_ComandoCreateTranssaction_KWP As TimeSpan

    Private ReadOnly Web_request_timeout_ModoMulti_ComandoPayment_KWP As TimeSpan


#Region " WebApiJson "

    Public Const ApplicationId As String = "YOUR_APP_ID"
    Public Const ApplicationKey As String = "YOUR_APP_KEY"

    Private Const CONTENT_TYPE As String = "application/json"

    Private Const REQUEST_URI_VERSION As String = "/v1/getVersion"
    Private Const REQUEST_URI_CREATE_TRANSACTION As String = "/v1/createTransaction"
    Private Const REQUEST_URI_CANCEL_TRANSACTION As String = "/v1/cancelTransaction"
    Private Const REQUEST_URI_GET_TRANSACTION As String = "/v1/getTransaction"

    Private Const REQUEST_URI_PAYMENT As String = "/v1/payment"
    Private Const REQUEST_URI_REFUND As String = "/v1/refund"

    Private Const REQUEST_URI_PRINT_RECEIPT_COPY As String = "/v1/printReceiptCopy"

    Private Const LOCALHOST_SERVER_URL As String = "127.0.0.1"
    Private Const PORT As Integer = 3000

#End Region

    Private ReadOnly _serverUri As Uri

    Private ReadOnly _imprimirTransactionIDEnComprobanteAlfa_GWP As TipoImpresionUnReciboEnVenta
    Private ReadOnly _forzarPrinterAlfaEnWeb_GWP As TipoImpresionUnReciboEnVenta

    Private Log As ILog


    Friend NotInheritable Class OperationContext

        Public TransactionId As String
        Public Operation As PaymentGatewayManager.Operacion
        Public Amount As Decimal
        Public TransactionNumber As String
        Public Reference As String
        Public Gateway As GlobalPaymentsGateway

        ''' <summary>
        ''' Crea la transacción, envía el pago o la devolución y devuelve la respuesta final.
        ''' </summary>
        ''' <returns></returns>
        Public Async Function ExecuteOperationAsync() As Task(Of PaymentGatewayManager.PaymentData)

            Dim _respuesta As PaymentGatewayManager.PaymentData

            Dim options = JsonSerializerOptions.Web

            Dim CreateTransactionResponseJsonObject As CreateTransactionResponse

            Using CustomerHttpClientRequest As HttpClient = Gateway.CreateRequestUriAsync_KWP(Gateway.Web_request_timeout_ModoMulti_ComandoCreateTranssaction_KWP)

                Dim Resp_ctt As HttpResponseMessage = Await CustomerHttpClientRequest.GetAsync("/v1/createTransaction")

                Dim responseContentText As String
                responseContentText = Await Gateway.PostProcesarAsync(Resp_ctt, "")

                If responseContentText.Length > 0 Then ' ocurrio un error

                    Gateway.Log.AnyadirMensaje(String.Format(" Error creando Transacción: {0}", responseContentText))

                    _respuesta = New PaymentGatewayManager.PaymentData With {.CardNumber = responseContentText}

                    Return _respuesta

                End If

                Dim responseContent As String = Await Resp_ctt.Content.ReadAsStringAsync()

                ' Procesar la respuesta
                CreateTransactionResponseJsonObject = JsonSerializer.Deserialize(Of CreateTransactionResponse)(responseContent, options)

                If CreateTransactionResponseJsonObject Is Nothing Then

                    Gateway.Log.AnyadirMensaje("Error en respuesta  al crear transacción")

                    _respuesta = New PaymentGatewayManager.PaymentData With {.CardNumber = "Error en respuesta  al crear transacción"}

                    Return _respuesta

                End If

            End Using

            Gateway.Log.AnyadirMensaje(String.Format("Transacción creada({0})", CreateTransactionResponseJsonObject.TransactionId))

            TransactionId = CreateTransactionResponseJsonObject.TransactionId

            Using requestHttp As HttpClient = Gateway.CreateRequestUriAsync_KWP(Gateway.Web_request_timeout_ModoMulti_ComandoPayment_KWP)

                Dim RespPayment As HttpResponseMessage

                Select Case Operation

                    Case PaymentGatewayManager.Operacion.Devolucion

                        Gateway.PrinterDevice.PrintMessage("Transacción creada. Enviando devolución")

                        Dim refundRequestParams = New RefundRequestParams() With {
                                .Amount = Math.Floor(Amount * 100),
                                .TransactionId = CreateTransactionResponseJsonObject.TransactionId,
                                .TransactionNumber = TransactionNumber
                            }

                        refundRequestParams.OtherData.PrintReceipt = 0

                        Dim RefundRequestParamsJson As String
                        RefundRequestParamsJson = Await CType(JsonContent.Create(refundRequestParams), HttpContent).ReadAsStringAsync()

                        Gateway.Log.AnyadirMensaje(String.Format("Enviando devolución: {0}", RefundRequestParamsJson))

                        RespPayment = Await requestHttp.PostAsJsonAsync("/v1/refund", refundRequestParams)

                    Case Else

                        Gateway.PrinterDevice.PrintMessage("Transacción creada. Enviando pago")

                        Dim paymentRequestParams = New PaymentRequestParams() With {
                            .Amount = Math.Floor(Amount * 100),
                            .TransactionId = CreateTransactionResponseJsonObject.TransactionId
                            }

                        Dim PaymentRequestParamsJson As String
                        PaymentRequestParamsJson = Await CType(JsonContent.Create(paymentRequestParams), HttpContent).ReadAsStringAsync()

                        Gateway.Log.AnyadirMensaje(String.Format("Enviando venta: {0}", PaymentRequestParamsJson))

                        RespPayment = Await requestHttp.PostAsJsonAsync("/v1/payment", paymentRequestParams)

                End Select

                ' Procesar la respuesta

                Dim responseContentpayment As String

                responseContentpayment = Await Gateway.PostProcesarAsync(RespPayment, "")

                If responseContentpayment.Length > 0 Then ' hubo un error

                    Gateway.Log.AnyadirMensaje(String.Format("Respuesta de pago Http: {0}", responseContentpayment))

                    _respuesta = New PaymentGatewayManager.PaymentData With {.CardNumber = responseContentpayment}

                    Return _respuesta

                End If

                Gateway.Log.AnyadirMensaje("Respuesta de pago Http succesfull")

                Dim responseContentPay As String = Await RespPayment.Content.ReadAsStringAsync()

                Dim payRespData = JsonSerializer.Deserialize(Of PaymentResponse)(responseContentPay, options)
                Gateway.PrinterDevice.PrintMessage("Respuesta de pago descodificada")
                Gateway.Log.AnyadirMensaje("Respuesta de pago descodificada")

                If payRespData Is Nothing Then

                    Gateway.Log.AnyadirMensaje("Error Procesando respuesta payRespData = nothing")

                    _respuesta = New PaymentGatewayManager.PaymentData With {.CardNumber = "Error Procesando respuesta"}

                    Return _respuesta

                End If

                Gateway.Log.AnyadirMensaje("Respuesta de pago recibida")

                If payRespData.Result <> 100 Then

                    Dim status As Integer = payRespData.Status
                    Dim desc_estado As String = Nothing

                    Gateway.ResultadosGWP.TryGetValue(status, desc_estado)

                    If desc_estado IsNot Nothing Then

                        _respuesta = New PaymentGatewayManager.PaymentData With {.CardNumber = desc_estado}

                    Else

                        _respuesta = New PaymentGatewayManager.PaymentData With {.CardNumber = "Error desconocido en respuesta pago"}

                    End If

                    Return _respuesta

                End If

                'Proceso de Mapeado

                _respuesta = KVR_respuesta_OK(payRespData, Reference)

            End Using

            Return _respuesta

        End Function

    End Class

End Class

#End Region
