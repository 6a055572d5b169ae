Imports CapaUtil

Partial Public Class HttpTerminalGateway
	Inherits GatewayBase

	''' <summary>
	''' Set through Printer; every use below goes through ?., so a gateway with no display assigned
	''' still runs its operations.
	''' </summary>
	Private _display As IDevicePrinter
	Private ReadOnly _server As String
	Private ReadOnly _comPort As Integer
	''' <summary>
	''' When this is positive it takes precedence over _comPort in choosing which pinpad a request
	''' names (see Pinpad).
	''' </summary>
	Private ReadOnly _terminalId As Integer

	''' <summary>
	''' Nothing until the first operation. Each Ejecutar replaces it, and Enviar writes refusal
	''' reasons into its ErrorText.
	''' </summary>
	Private _payment As PaymentGatewayManager.PaymentData
	Private ReadOnly _gatewayType As PaymentGatewayManager.TipoPasarela
	''' <summary>
	''' Holds the last message shown. GetStatusMessage returns it only while no payment exists yet.
	''' </summary>
	Private _statusText As String
	''' <summary>
	''' Constant, so every instance shows the same waiting text.
	''' </summary>
	Private Const WaitingText As String = "· · ·"
	Private ReadOnly _log As ILog
	Private ReadOnly _isAndroid As Boolean


	''' <summary>
	''' Every exit from Ejecutar's Try block returns through Terminar, which clears this flag.
	''' SetCardReaderEnabled sends a cancel only while it is set.
	''' </summary>
	Private _busy As Boolean


	''' <summary>
	''' The row's print setting: 0 asks the pinpad for receipts, any other value does not.
	''' </summary>
	Private ReadOnly _tipoImpresion As Integer
	''' <summary>
	''' Refunds go without the card: they name the sale's Paytef operation number instead.
	''' </summary>
	Private ReadOnly _devolucionSinTarjeta As Boolean

	''' <summary>
	''' The routes are relative to the base address built in Enviar, which ends with "/", so this
	''' posts to host:port/transaction/start.
	''' </summary>
	Private Const RutaInicio As String = "transaction/start"
	Private Const RutaConsulta As String = "transaction/poll"
	Private Const RutaEstado As String = "pinpad/status"
	Private Const RutaCancelar As String = "pinpad/cancel"
	''' <summary>
	''' Time between two polls of the operation, and how long a sale may wait for the card.
	''' </summary>
	Private Const PausaConsulta As Integer = 1000
	''' <summary>
	''' 180000 ms is three minutes. With one-second pauses that allows about 180 polls, fewer if the
	''' requests themselves are slow.
	''' </summary>
	Private Const EsperaMaxima As Integer = 180000

	''' <summary>
	''' Servidor is the Paytef service's "host:port"; comPort and terminalId name the pinpad (0: the
	''' service's default one).
	''' </summary>
	Public Sub New(ByVal Servidor As String, ByVal comPort As Integer, ByVal isAndroid As Boolean, ByVal terminalId As Integer, ByVal tipoImpresion As Integer, ByVal log As ILog, ByVal devolucionSinTarjeta As Boolean)
		_server = Servidor
		_comPort = comPort
		_isAndroid = isAndroid
		_terminalId = terminalId
		_tipoImpresion = tipoImpresion
		_log = log
		_devolucionSinTarjeta = devolucionSinTarjeta
		' Follows isAndroid, matching the key GatewayManager registers it under: Tipo 9 rows on
		' Android, Tipo 8 rows on Galvonia.
		_gatewayType = If(isAndroid, PaymentGatewayManager.TipoPasarela.PaytefHTTPDesdeAndroid, PaymentGatewayManager.TipoPasarela.PaytefHTTPDesdeTPV)
		' Until the first operation, GetStatusMessage returns this waiting text.
		_statusText = WaitingText
	End Sub

	Public Overrides ReadOnly Property GatewayType As PaymentGatewayManager.TipoPasarela
		Get
			Return _gatewayType
		End Get
	End Property

	Public Overrides WriteOnly Property Printer As IDevicePrinter
		Set(value As IDevicePrinter)
			_display = value
		End Set
	End Property

	Public Overrides ReadOnly Property CurrentResult As PaymentGatewayManager.PaymentData
		Get
			Return _payment
		End Get
	End Property

	Private ReadOnly Property Pinpad As String
		Get
			' For example, terminalId 0 and comPort 3 give "3", and both 0 give "*".
			' GatewayManager always passes 0 for both.
			Return If(_terminalId > 0, _terminalId.ToString(), If(_comPort > 0, _comPort.ToString(), "*"))
		End Get
	End Property

	Public Overrides Function ProcessPayment(amount As Decimal, reference As String) As Boolean
		Return Ejecutar(PaymentGatewayManager.Operacion.Venta, amount, reference, Nothing)
	End Function

	Public Overrides Function ProcessRefund(amount As Decimal, originalPayment As PaymentGatewayManager.PaymentData, reference As String) As Boolean
		Return Ejecutar(PaymentGatewayManager.Operacion.Devolucion, amount, reference, originalPayment)
	End Function

	''' <summary>
	''' Starts the operation on the pinpad and polls it until it has a result; the result becomes
	''' CurrentResult (an unfinished one, with the reason in ErrorText, when it was refused or failed).
	''' </summary>
	Private Function Ejecutar(operacion As PaymentGatewayManager.Operacion, importe As Decimal, referencia As String, original As PaymentGatewayManager.PaymentData) As Boolean
		_busy = True
		' The previous result is replaced before anything is sent, so CurrentResult never shows an
		' older operation once this one starts.
		_payment = New PaymentGatewayManager.PaymentData With {.GatewayType = _gatewayType, .Operation = operacion, .Amount = importe, .Reference = referencia, .OperationDate = DateTime.Now}
		_display?.PrintOperation(operacion, importe)
		Try
			Dim inicio As New PaytefHTTP.Model.DataContract_Paytef_TransactionStart With {
				.pinpad = Pinpad,
				.opType = If(operacion = PaymentGatewayManager.Operacion.Devolucion, "refund", "sale"),
				.requestedAmount = CLng(Math.Round(importe * 100D)),
				.transactionReference = referencia,
				.createReceipt = (_tipoImpresion = 0),
				.language = "es",
				.requireConfirmation = False}
			' A referenced refund needs all of these: a refund, the flag, an original payment, and
			' an OperationNumber that parses as Long (LeerResultado stores it). Otherwise the
			' refund starts as a card refund.
			If operacion = PaymentGatewayManager.Operacion.Devolucion AndAlso _devolucionSinTarjeta AndAlso original IsNot Nothing Then
				Dim numero As Long
				If Long.TryParse(original.OperationNumber, numero) Then
					inicio.executeOptions = New PaytefHTTP.Model.DataContract_Paytef_TransactionStart_ExecuteOptions With {.method = "referenced"}
					inicio.operationDetails = New PaytefHTTP.Model.DataContract_Paytef_TransactionStart_OperationDetails With {.previousOperationNumber = numero}
				End If
			End If

			Dim respuestaInicio As PaytefHTTP.Model.DataContract_Paytef_TransactionStart_Resp200 = Nothing
			' On False, Enviar has already put the reason in ErrorText where it could.
			If Not Enviar(RutaInicio, inicio, respuestaInicio) Then Return Terminar(False)
			If respuestaInicio.info Is Nothing OrElse Not respuestaInicio.info.started Then
				' A missing info leaves ErrorText empty, so GetStatusMessage falls back to
				' ResponseText.
				_payment.ErrorText = If(respuestaInicio.info Is Nothing, "", respuestaInicio.info.message)
				Return Terminar(False)
			End If
			_statusText = respuestaInicio.info.message
			_display?.PrintMessage(_statusText)

			Dim consulta As New PaytefHTTP.Model.DataContract_Paytef_TransactionPollAndResult With {.pinpad = Pinpad}
			' The deadline is taken after the start reply, so time spent starting is not counted.
			Dim limite As DateTime = DateTime.Now.AddMilliseconds(EsperaMaxima)
			Do
				' The pause comes before each poll, so the first poll runs at least one second
				' after the start.
				Threading.Thread.Sleep(PausaConsulta)
				Dim estado As PaytefHTTP.Model.DataContract_Paytef_TransactionPollAndResult_Resp200 = Nothing
				If Not Enviar(RutaConsulta, consulta, estado) Then Return Terminar(False)
				' Any result ends the loop, approved or not; LeerResultado decides which.
				If estado.result IsNot Nothing Then Return Terminar(LeerResultado(estado.result))
				If estado.info IsNot Nothing AndAlso Not String.IsNullOrEmpty(estado.info.transactionStatus) Then
					_statusText = estado.info.transactionStatus
					_display?.PrintMessage(_statusText)
				End If
			Loop While DateTime.Now < limite
			_payment.ErrorText = "Tiempo de espera agotado"
			Return Terminar(False)
		Catch ex As Exception
			' Catches serialization, HTTP and timeout failures thrown by Enviar, and turns them
			' into an unfinished payment.
			_log.AnyadirMensaje(String.Format("PAYTEF HTTP {0}: {1}", _server, ex.Message))
			_payment.ErrorText = ex.Message
			Return Terminar(False)
		End Try
	End Function

	Private Function Terminar(aprobada As Boolean) As Boolean
		' Completed must be set before GetStatusMessage, which picks ResponseText or ErrorText
		' from it.
		_payment.Completed = aprobada
		_busy = False
		_statusText = GetStatusMessage()
		_display?.ReportStatus(aprobada, _statusText)
		Return aprobada
	End Function

	''' <summary>
	''' Copies the pinpad's result into the current payment; True when it was approved.
	''' </summary>
	Private Function LeerResultado(resultado As PaytefHTTP.Model.DataContract_Paytef_TransactionPollAndResult_Resp200_Result) As Boolean
		With _payment
			.ResponseCode = resultado.resultCode
			.ResponseText = resultado.resultText
			.AuthCode = resultado.authorisationCode
			.MerchantId = resultado.commerceCode
			.ShopName = resultado.commerceText
			' Both fields get the Paytef operation number. A later referenced refund parses
			' OperationNumber back to a Long.
			.OperationNumber = resultado.paytefOperationNumber.ToString()
			.ProviderReference = resultado.paytefOperationNumber.ToString()
			.TerminalId = resultado.pinpadSerialNumber
			.VerificationMethod = resultado.verificationMode
			.Signature = If(resultado.needsSignature, resultado.signatureData, "")
			' IsPrinted mirrors needsSignature.
			.IsPrinted = resultado.needsSignature
			If resultado.cardInformation IsNot Nothing Then
				.CardNumber = resultado.cardInformation.hiddenCardNumber
				.CardLabel = resultado.cardInformation.emvApplicationLabel
				.EntryMode = resultado.cardInformation.dataEntryLetter
			End If
			If resultado.receipts IsNot Nothing Then
				.ReceiptText = New Text.StringBuilder(resultado.receipts.clientReceipt)
				' Only the fact that a merchant receipt came back is kept, not its text.
				.ReceiptPrinted = resultado.receipts.merchantReceipt IsNot Nothing
			End If
			' With no timestamp, or year 0, the local start time set in Ejecutar stays.
			If resultado.timestamp IsNot Nothing AndAlso resultado.timestamp.year > 0 Then
				.OperationDate = New DateTime(resultado.timestamp.year, resultado.timestamp.month, resultado.timestamp.day, resultado.timestamp.hour, resultado.timestamp.minute, resultado.timestamp.second)
			End If
			If Not resultado.approved Then .ErrorText = resultado.resultText
		End With
		' A result that is approved but also failed gives False without ErrorText being set here,
		' so GetStatusMessage shows ResponseText.
		Return resultado.approved AndAlso Not resultado.failed
	End Function

	''' <summary>
	''' Posts a request as JSON to the service and reads its answer. A refusal (its error body) or a
	''' failed call leaves the reason in the payment's ErrorText and gives False.
	''' </summary>
	Private Function Enviar(Of T)(ruta As String, peticion As Object, ByRef respuesta As T) As Boolean
		Using cliente As New Net.Http.HttpClient With {.BaseAddress = New Uri("http://" & _server & "/"), .Timeout = TimeSpan.FromSeconds(30)}
			Dim cuerpo As New Net.Http.StringContent(Newtonsoft.Json.JsonConvert.SerializeObject(peticion), Text.Encoding.UTF8, "application/json")
			' GetResult blocks the caller until the answer arrives and rethrows the task's own
			' exception rather than an AggregateException.
			Using mensaje As Net.Http.HttpResponseMessage = Task.Run(Function() cliente.PostAsync(ruta, cuerpo)).GetAwaiter().GetResult()
				Dim texto As String = Task.Run(Function() mensaje.Content.ReadAsStringAsync()).GetAwaiter().GetResult()
				If Not mensaje.IsSuccessStatusCode Then
					Dim fallo As PaytefHTTP.Model.DataContract_Paytef_TransactionResp500 = Nothing
					Try
						' A body that is not valid JSON is ignored, and the HTTP reason phrase is
						' used instead.
						fallo = Newtonsoft.Json.JsonConvert.DeserializeObject(Of PaytefHTTP.Model.DataContract_Paytef_TransactionResp500)(texto)
					Catch ex As Newtonsoft.Json.JsonException
					End Try
					' _payment is still Nothing when IsConnected runs before any operation.
					If _payment IsNot Nothing Then
						_payment.ErrorText = If(fallo IsNot Nothing AndAlso fallo.error IsNot Nothing, String.Format("{0} {1}", fallo.error.code, fallo.error.description), mensaje.ReasonPhrase)
					End If
					_log.AnyadirMensaje(String.Format("PAYTEF HTTP {0} {1}: {2}", ruta, CInt(mensaje.StatusCode), texto))
					Return False
				End If
				respuesta = Newtonsoft.Json.JsonConvert.DeserializeObject(Of T)(texto)
				' A reply that deserializes to Nothing, such as a JSON null, counts as a failure.
				Return respuesta IsNot Nothing
			End Using
		End Using
	End Function

	Public Overrides Function GetStatusMessage() As String
		' For example, a refused sale with ErrorText "Denegada" returns "Denegada". With ErrorText
		' empty it returns ResponseText.
		If _payment Is Nothing Then Return If(_statusText, "")
		If _payment.Completed Then Return _payment.ResponseText
		Return If(String.IsNullOrEmpty(_payment.ErrorText), _payment.ResponseText, _payment.ErrorText)
	End Function

	''' <summary>
	''' True when the service answers for the pinpad and reports it operational.
	''' </summary>
	Public Overrides Function IsConnected() As Boolean
		Try
			Dim estado As PaytefHTTP.Model.DataContract_Paytef_PinpadStatus_Resp200 = Nothing
			If Not Enviar(RutaEstado, New PaytefHTTP.Model.DataContract_Paytef_PinpadStatus With {.pinpad = Pinpad, .language = "es"}, estado) Then Return False
			Return estado.result IsNot Nothing AndAlso estado.result.success AndAlso estado.result.isOperational
		Catch ex As Exception
			_log.AnyadirMensaje(String.Format("PAYTEF HTTP {0}: {1}", _server, ex.Message))
			Return False
		End Try
	End Function

	''' <summary>
	''' Switching the reader off while an operation runs cancels it on the pinpad.
	''' </summary>
	Protected Overrides Sub SetCardReaderEnabled(enabled As Boolean)
		' Ejecutar blocks its caller while polling, so _busy is only seen set when this is called
		' from another thread.
		If enabled OrElse Not _busy Then Return
		Dim cancelado As PaytefHTTP.Model.DataContract_Paytef_PinpadCancel_Resp200 = Nothing
		' Only a successful cancel reply that carries info updates the text. The running Ejecutar
		' still ends through its own poll loop.
		If Enviar(RutaCancelar, New PaytefHTTP.Model.DataContract_Paytef_TransactionPollAndResult With {.pinpad = Pinpad}, cancelado) AndAlso cancelado.info IsNot Nothing Then
			_statusText = cancelado.info.message
		End If
	End Sub
End Class
