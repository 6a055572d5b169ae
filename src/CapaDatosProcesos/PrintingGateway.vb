' Drives a card payment app over HTTP through GlobalPaymentClient, with the app either beside the
' program or on an Android device. The constructor turns Servidor into the client's base URI, and
' PasarelaInit or PasarelaInitRemota then opens a session. ProcessPayment and ProcessRefund both
' go through Ejecutar. Ejecutar shows the operation on the display, runs the client call on a
' worker task, turns the app's TransactionResult into PaymentData with Leer, prints the receipts
' BuildReceipt lays out, and reports the outcome. SetCardReaderEnabled(False) cuts the wait short
' through the shared CancellationTokenSource, and _payment keeps the last outcome for
' CurrentResult and GetStatusMessage.
Imports System.Drawing
Imports System.Threading
Imports CapaDatosProcesos.GlobalPayment.Print
Imports CapaDatosProcesos.PasarelasPago.Impresion
Imports CapaUtil

Partial Public Class PrintingGateway
	Inherits GatewayBase

	''' <summary>
	''' Visor Windows MSG
	''' </summary>
	Private _display As IDevicePrinter

	Private ReadOnly _localAddress As String

	''' <summary>
	''' Default ports used when Servidor carries none. Both are 2001, so local and remote get the
	''' same default.
	''' </summary>
	Private Const LocalPort As Integer = 2001
	Private Const RemotePort As Integer = 2001

	''' <summary>
	''' Outcome of the last Ejecutar, failures included; Nothing until the first operation.
	''' </summary>
	Private _payment As PaymentGatewayManager.PaymentData

	Private ReadOnly _gatewayType As PaymentGatewayManager.TipoPasarela
	Private ReadOnly _log As ILog
	Private ReadOnly _client As GlobalPaymentClient
	''' <summary>
	''' Not ReadOnly because PasarelaInitRemota sets it after construction.
	''' </summary>
	Private _isRemote As Boolean
	Private ReadOnly _description As String

	''' <summary>
	''' Only the value Imprimir prints the matching receipt; any other value skips it.
	''' </summary>
	Private ReadOnly _customerReceiptPrint As TipoImpresionUnReciboEnVenta
	Private ReadOnly _merchantReceiptPrint As TipoImpresionUnReciboEnVenta

	''' <summary>
	''' Last text from Init, from an exception, or from GetStatusMessage after an operation.
	''' </summary>
	Private _lastMessage As String

	''' <summary>
	''' Replaced by every Ejecutar; SetCardReaderEnabled cancels whichever is current.
	''' </summary>
	Private _cancellation As CancellationTokenSource
	Private _pendingTask As Task(Of PaymentGatewayManager.PaymentData)

	''' <summary>
	''' Lays out one receipt as PrintDocJSON rows: header, result, amount, card data, then the
	''' signature area on the merchant copy, and a closing line naming the copy. It prints the
	''' fields that Leer filled, so its labels follow Leer's mapping. "Terminal:" shows Phone, which
	''' holds the ticket's TerminalId. "AID:" shows ShopName, and "Operación:" shows CustomerName,
	''' which holds the ticket Id.
	''' </summary>
	Private Function BuildReceipt(payment As PaymentGatewayManager.PaymentData, forMerchant As Boolean) As PrintDocJSON
		Dim blankLine As PrintDocLineJSON
		Dim linea As PrintDocLineJSON

		' A single blank row object is reused wherever a spacer is needed.
		blankLine = New PrintDocLineJSON With {
			.tipoLinea = PrintDocLineJSON.enumTipolinea.TEXT,
			.text = " "
			}

		Dim carta As New PrintDocJSON With {
			.tipoFuente = PrintDocJSON.enumTipoFuente.DroidSansMono,
			.advancePaper = True,
			.letterSpacing = 0,
			.grayLevel = 2
			}

		' Only offline payments start with the image row and a spacer.
		If payment.IsOffline = True Then
			Dim logo As New PrintDocLineJSON With {
					.tipoLinea = PrintDocLineJSON.enumTipolinea.IMAGE,
					.image = BuildInfo._buildVersion,
					.Alineado = StringAlignment.Center
					}

			carta.rows.AddRange({logo, blankLine})
		End If


		linea = New PrintDocLineJSON() With {
				.Alineado = StringAlignment.Center,
				.TipoFontSize = PrintDocLineJSON.enumTipoFontSize.Normal,
				.text = payment.OperatorName}
		carta.rows.Add(linea)

		linea = New PrintDocLineJSON() With {
				.Alineado = StringAlignment.Center,
				.TipoFontSize = PrintDocLineJSON.enumTipoFontSize.Normal,
				.text = payment.Invoice}
		carta.rows.Add(linea)

		linea = New PrintDocLineJSON() With {
				.Alineado = StringAlignment.Center,
				.TipoFontSize = PrintDocLineJSON.enumTipoFontSize.Normal,
				.text = payment.OperationDate.ToString("dd.MM.yyyy HH:mm")}
		carta.rows.Add(linea)

		linea = New PrintDocLineJSON() With {
				.Alineado = StringAlignment.Center,
				.TipoFontSize = PrintDocLineJSON.enumTipoFontSize.Normal,
				.text = payment.ProviderReference}
		carta.rows.AddRange({linea, blankLine}) 'linea en blanco

		linea = New PrintDocLineJSON() With {
				.Alineado = StringAlignment.Center,
				.TipoFontSize = PrintDocLineJSON.enumTipoFontSize.Expandida,
				.isBold = True,
				.text = "OPERACIÓN ACEPTADA"}
		carta.rows.AddRange({linea, blankLine}) 'linea en blanco

		' In the custom format the '.' becomes the current culture's decimal separator, so 12.5
		' prints as "12,50 €" under a Spanish culture.
		linea = New PrintDocLineJSON() With {
				.Alineado = StringAlignment.Center,
				.TipoFontSize = PrintDocLineJSON.enumTipoFontSize.Expandida,
				.text = payment.Amount.ToString("0.00 €")}
		carta.rows.AddRange({linea, blankLine}) 'linea en blanco

		' Passes the operation kind with False and puts the returned text in bold below the
		' amount.
		Dim impCantidad As String = PaymentGatewayManager.GetOperationText(payment.Operation, False)

		linea = New PrintDocLineJSON() With {
				.Alineado = StringAlignment.Center,
				.TipoFontSize = PrintDocLineJSON.enumTipoFontSize.Expandida,
				.isBold = True,
				.text = impCantidad}
		carta.rows.AddRange({linea, blankLine}) 'linea en blanco

		linea = New PrintDocLineJSON() With {
				.Alineado = StringAlignment.Center,
				.TipoFontSize = PrintDocLineJSON.enumTipoFontSize.Normal,
				.text = payment.CardLabel}
		carta.rows.Add(linea)

		linea = New PrintDocLineJSON() With {
				.Alineado = StringAlignment.Near,
				.TipoFontSize = PrintDocLineJSON.enumTipoFontSize.Normal,
				.text = "Comercio:",
				.rightText = payment.MerchantId}
		carta.rows.Add(linea)

		linea = New PrintDocLineJSON() With {
				.Alineado = StringAlignment.Near,
				.TipoFontSize = PrintDocLineJSON.enumTipoFontSize.Normal,
				.text = "Terminal:",
				.rightText = payment.Phone}
		carta.rows.Add(linea)

		linea = New PrintDocLineJSON() With {
				.Alineado = StringAlignment.Near,
				.TipoFontSize = PrintDocLineJSON.enumTipoFontSize.Normal,
				.text = "Nº Autorización:",
				.rightText = payment.Ticket}
		carta.rows.Add(linea)

		linea = New PrintDocLineJSON() With {
				.Alineado = StringAlignment.Near,
				.TipoFontSize = PrintDocLineJSON.enumTipoFontSize.Normal,
				.text = "AID:",
				.rightText = payment.ShopName}
		carta.rows.Add(linea)

		linea = New PrintDocLineJSON() With {
				.Alineado = StringAlignment.Near,
				.TipoFontSize = PrintDocLineJSON.enumTipoFontSize.Normal,
				.text = "Operación:",
				.rightText = payment.CustomerName}
		carta.rows.Add(linea)
		carta.rows.Add(blankLine) 'linea en blanco

		Dim sPan As String = payment.CardNumber

		If forMerchant Then
			' A signature image from the app takes precedence. Otherwise the text depends on
			' IsPrinted, which Leer sets when the ticket's SignatureIndicator is nonzero.
			If payment.Signature.Length > 0 Then
				linea = New PrintDocLineJSON() With {
					.Alineado = StringAlignment.Center,
					.TipoFontSize = PrintDocLineJSON.enumTipoFontSize.Normal,
					.text = "Firma del titular:"}
				carta.rows.Add(linea)

				linea = New PrintDocLineJSON() With {
					.tipoLinea = PrintDocLineJSON.enumTipolinea.IMAGE,
					.image = payment.Signature.ToString()
					}
				carta.rows.Add(linea)
			Else
				' No handwritten signature is required. A contactless label (offline) or a PIN
				' label comes first when it applies, then "FIRMA NO NECESARIA".
				If payment.IsPrinted = False Then
					Dim tx = ""

					If payment.IsOffline Then
						tx = "OPERACIÓN CONTACTLESS"
					Else
						' "P" is set by Leer when the ticket's PinIndicator is nonzero.
						If payment.VerificationMethod = "P" Then
							tx = "OPERACIÓN CON PIN"
						Else
							tx = ""
						End If
					End If

					If tx.Length > 0 Then
						linea = New PrintDocLineJSON() With {
						.Alineado = StringAlignment.Center,
						.TipoFontSize = PrintDocLineJSON.enumTipoFontSize.Normal,
						.text = tx}
						carta.rows.Add(linea)
					End If

					'sin firma
					linea = New PrintDocLineJSON() With {
						.Alineado = StringAlignment.Center,
						.TipoFontSize = PrintDocLineJSON.enumTipoFontSize.Normal,
						.text = "FIRMA NO NECESARIA"}
					carta.rows.Add(linea)
				Else
					'Firma manual
					linea = New PrintDocLineJSON() With {
					.Alineado = StringAlignment.Center,
					.TipoFontSize = PrintDocLineJSON.enumTipoFontSize.Normal,
					.text = "Firma del titular:"}

					' The label is followed by six spacers, which leave room for a handwritten
					' signature above the line.
					carta.rows.AddRange({linea, blankLine, blankLine, blankLine, blankLine, blankLine, blankLine})

					linea = New PrintDocLineJSON() With {
					.Alineado = StringAlignment.Center,
					.TipoFontSize = PrintDocLineJSON.enumTipoFontSize.Normal,
					.text = "________________"}
					carta.rows.Add(linea)
				End If

			End If
			linea = New PrintDocLineJSON() With {
				.Alineado = StringAlignment.Center,
				.TipoFontSize = PrintDocLineJSON.enumTipoFontSize.Normal,
				.text = "(para el establecimiento)"}
			carta.rows.Add(linea)
		Else
			linea = New PrintDocLineJSON() With {
				.Alineado = StringAlignment.Center,
				.TipoFontSize = PrintDocLineJSON.enumTipoFontSize.Normal,
				.text = "(para el cliente)"}
			carta.rows.Add(linea)
		End If

		Return carta
	End Function

	<Serializable>
	Private Enum enumErrorStatusTicket As Integer
		Approved_Processed = 0
		SystemError = 909
		SystemNotavailable = 912
		InvalidMAC = 916
		Invalidlocalterminaldatetime = 948
		Offlineprocessinginterminal = 100
		DeclinedExpiredcard = 101
		Declined = 105
		DeclinedPINlimitexceeded = 106
		DeclinedIncorrectPIN = 117
		DeclinedInvalidPINblock = 126
		DeclinedInvalidcipheredcarddata = 127
		DeclinedNotsupportedcard = 180
		NotProcessed = 201
	End Enum


	''' <summary>
	''' Servidor is the payment app's host ("host" or "host:port"); isRemote when the app runs on
	''' an Android device rather than beside the program. Description names the till on the receipts.
	''' </summary>
	Public Sub New(ByVal Servidor As String, ByVal isRemote As Boolean, ByVal Description As String, ByVal customerReceipt As TipoImpresionUnReciboEnVenta, ByVal merchantReceipt As TipoImpresionUnReciboEnVenta, ByVal log As ILog)
		_isRemote = isRemote
		_description = Description
		_customerReceiptPrint = customerReceipt
		_merchantReceiptPrint = merchantReceipt
		_log = log
		_gatewayType = If(isRemote, PaymentGatewayManager.TipoPasarela.GlobalPaymentDesdeAndroid, PaymentGatewayManager.TipoPasarela.GlobalPaymentDesdeTPV)
		' If(Servidor, "") keeps Split off a null reference. Split always returns at least one
		' element, so partes(0) exists.
		Dim partes() As String = If(Servidor, "").Split(":"c)
		_localAddress = If(partes(0) = "", "127.0.0.1", partes(0))
		Dim puerto As Integer = If(isRemote, RemotePort, LocalPort)
		' TryParse writes 0 when it fails, so a port part such as "abc" leaves puerto at 0 rather
		' than at the default.
		If partes.Length > 1 Then Integer.TryParse(partes(1), puerto)
		' Builds an http URI from the host and port as the client's base address.
		_client = New GlobalPaymentClient(New UriBuilder(Uri.UriSchemeHttp, _localAddress, puerto).Uri, log)
	End Sub

	''' <summary>
	''' Opens the session with the payment app beside the program.
	''' </summary>
	Public Sub PasarelaInit()
		Iniciar()
	End Sub

	''' <summary>
	''' Opens the session with the payment app of the Android device.
	''' </summary>
	Public Sub PasarelaInitRemota()
		' Setting the flag here changes neither the port nor GatewayType, which the constructor
		' has already fixed from its own isRemote argument.
		_isRemote = True
		Iniciar()
	End Sub

	''' <summary>
	''' No exception leaves this method. Either the Init answer or the exception text goes into
	''' _lastMessage and is logged, so a caller continues even when the app is unreachable.
	''' </summary>
	Private Sub Iniciar()
		Try
			Dim respuesta As GlobalPayment.Model.InitResponse = _client.Init()
			_lastMessage = If(respuesta Is Nothing, "", respuesta.ResultMessage)
		Catch ex As Exception
			_lastMessage = ex.Message
		End Try
		_log.AnyadirMensaje("PASARELAS DE PAGO - {0} ({1}): {2}", {_description, _localAddress, _lastMessage})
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

	Public Overrides Function ProcessPayment(amount As Decimal, reference As String) As Boolean
		' The lambda defers the client call so that Ejecutar can run it on the worker task.
		Return Ejecutar(PaymentGatewayManager.Operacion.Venta, amount, reference, Function() _client.Pay(reference, amount))
	End Function

	''' <summary>
	''' The refund names the sale by the transaction id the app gave it (ProviderReference).
	''' </summary>
	Public Overrides Function ProcessRefund(amount As Decimal, originalPayment As PaymentGatewayManager.PaymentData, reference As String) As Boolean
		' Without an original payment, the refund goes out with an empty transaction id.
		Dim transaccion As String = If(originalPayment Is Nothing, "", originalPayment.ProviderReference)
		Return Ejecutar(PaymentGatewayManager.Operacion.Devolucion, amount, reference, Function() _client.Refund(transaccion, amount))
	End Function

	''' <summary>
	''' Runs the call on a worker that switching the reader off can abandon, reads the app's answer
	''' (ResultCode 0 is an accepted operation) and prints the receipts the row asks for.
	''' </summary>
	Private Function Ejecutar(operacion As PaymentGatewayManager.Operacion, importe As Decimal, referencia As String, llamada As Func(Of GlobalPayment.Model.TransactionResult)) As Boolean
		' A fresh source per operation means a cancel aimed at an earlier operation cannot end
		' this one.
		_cancellation = New CancellationTokenSource
		_display?.PrintOperation(operacion, importe)
		' datos is filled before the call so that a failed or cancelled operation still carries
		' its kind, amount, reference and time.
		Dim datos As New PaymentGatewayManager.PaymentData With {.GatewayType = _gatewayType, .Operation = operacion, .Amount = importe, .Reference = referencia, .OperationDate = DateTime.Now, .OperatorName = _description}
		' The token passed to Task.Run can only stop the task before it starts; once llamada() is
		' running it is not interrupted.
		_pendingTask = Task.Run(Function() Leer(datos, llamada()), _cancellation.Token)
		Try
			' Wait(token) ends early with OperationCanceledException when the reader is switched
			' off, even though the worker may still be running. A fault inside the worker arrives
			' instead as an AggregateException.
			_pendingTask.Wait(_cancellation.Token)
			_payment = _pendingTask.Result
		Catch ex As AggregateException
			' The worker's own exception sits in InnerException, so that message is logged and
			' stored.
			_log.AnyadirMensaje(String.Format("GLOBAL PAYMENT {0}: {1}", _localAddress, ex.InnerException.Message))
			datos.ErrorText = ex.InnerException.Message
			_payment = datos
		Catch ex As OperationCanceledException
			datos.ErrorText = ex.Message
			_payment = datos
		Catch ex As Exception
			_log.AnyadirMensaje(String.Format("GLOBAL PAYMENT {0}: {1}", _localAddress, ex.Message))
			datos.ErrorText = ex.Message
			_payment = datos
		End Try
		' Gives ResponseText for an accepted operation and ErrorText otherwise.
		_lastMessage = GetStatusMessage()
		' Receipts print only for accepted operations, each one only when its setting is Imprimir.
		If _payment.Completed Then
			If _customerReceiptPrint = TipoImpresionUnReciboEnVenta.Imprimir Then Imprimir(_payment, False)
			If _merchantReceiptPrint = TipoImpresionUnReciboEnVenta.Imprimir Then Imprimir(_payment, True)
		End If
		' The display shows the same text GetStatusMessage returns, coloured by success.
		_display?.ReportStatus(_payment.Completed, _lastMessage)
		Return _payment.Completed
	End Function

	''' <summary>
	''' A printing failure is only logged, so a receipt error never turns an accepted payment into a
	''' failure.
	''' </summary>
	Private Sub Imprimir(pago As PaymentGatewayManager.PaymentData, paraComercio As Boolean)
		Try
			_client.Print(BuildReceipt(pago, paraComercio))
		Catch ex As Exception
			_log.AnyadirMensaje(String.Format("GLOBAL PAYMENT {0}: {1}", _localAddress, ex.Message))
		End Try
	End Sub

	''' <summary>
	''' The app's answer in the payment, with the fields BuildReceipt prints.
	''' </summary>
	Private Shared Function Leer(datos As PaymentGatewayManager.PaymentData, resultado As GlobalPayment.Model.TransactionResult) As PaymentGatewayManager.PaymentData
		' ResultCode 0 means accepted. Any other code also copies ResultMessage into ErrorText,
		' which is what GetStatusMessage then shows.
		datos.ResponseCode = resultado.ResultCode.ToString()
		datos.ResponseText = resultado.ResultMessage
		datos.Invoice = resultado.OrderId
		datos.Completed = (resultado.ResultCode = 0)
		If Not datos.Completed Then datos.ErrorText = resultado.ResultMessage
		Dim ticket As GlobalPayment.Model.Ticket = resultado.Ticket
		' Without a ticket, the card, authorization and reference fields stay unset and the
		' receipt prints them empty.
		If ticket IsNot Nothing Then
			datos.AuthCode = ticket.Authorization
			datos.Ticket = ticket.Authorization
			datos.CardNumber = ticket.CardNumber
			datos.CardLabel = ticket.CardType
			datos.MerchantId = ticket.MerchantId.ToString()
			datos.ShopName = ticket.Aid
			datos.Phone = ticket.TerminalId
			datos.TerminalId = ticket.TerminalId
			datos.ProviderReference = ticket.Id.ToString()
			datos.OperationNumber = ticket.Id.ToString()
			datos.CustomerName = ticket.Id.ToString()
			datos.Signature = If(ticket.SignatureImage, "")
			' A nonzero indicator sets IsPrinted, which makes BuildReceipt print a blank signature
			' line on the merchant copy.
			datos.IsPrinted = (ticket.SignatureIndicator <> 0)
			datos.VerificationMethod = If(ticket.PinIndicator <> 0, "P", "")
		End If
		Return datos
	End Function

	Public Overrides Function GetStatusMessage() As String
		' Before any operation, this is the message from the session opening or from the last
		' IsConnected failure.
		If _payment Is Nothing Then Return If(_lastMessage, "")
		If _payment.Completed Then Return _payment.ResponseText
		Return If(_payment.ErrorText, "")
	End Function

	''' <summary>
	''' True when the payment app opens a session.
	''' </summary>
	Public Overrides Function IsConnected() As Boolean
		' Each check calls Init again, opening a session, and counts ResultCode 0 as connected.
		Try
			Dim respuesta As GlobalPayment.Model.InitResponse = _client.Init()
			Return respuesta IsNot Nothing AndAlso respuesta.ResultCode = 0
		Catch ex As Exception
			_lastMessage = ex.Message
			Return False
		End Try
	End Function

	''' <summary>
	''' Switching the reader off abandons the operation being waited for.
	''' </summary>
	Protected Overrides Sub SetCardReaderEnabled(enabled As Boolean)
		' Only switching the reader off acts; before the first operation the source is Nothing and
		' nothing happens.
		If Not enabled Then _cancellation?.Cancel()
	End Sub

	Public Overrides Sub Dispose()
		' The cancellation source and the client are released before the base class flags the
		' gateway as disposed.
		_cancellation?.Dispose()
		_client.Dispose()
		MyBase.Dispose()
	End Sub
End Class
