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
	''' Both ends use 2001. They are separate constants, so changing one leaves the other as it is.
	''' </summary>
	Private Const LocalPort As Integer = 2001
	Private Const RemotePort As Integer = 2001

	Private _payment As PaymentGatewayManager.PaymentData

	Private ReadOnly _gatewayType As PaymentGatewayManager.TipoPasarela
	Private ReadOnly _log As ILog
	Private ReadOnly _client As GlobalPaymentClient
	Private _isRemote As Boolean
	Private ReadOnly _description As String

	Private ReadOnly _customerReceiptPrint As TipoImpresionUnReciboEnVenta
	Private ReadOnly _merchantReceiptPrint As TipoImpresionUnReciboEnVenta

	Private _lastMessage As String

	Private _cancellation As CancellationTokenSource
	Private _pendingTask As Task(Of PaymentGatewayManager.PaymentData)

	''' <summary>
	''' Builds one receipt copy. The rows before the signature area are identical for both copies.
	''' forMerchant only adds the signature block and switches the closing caption. Rows print in
	''' the order they are added.
	''' </summary>
	Private Function BuildReceipt(payment As PaymentGatewayManager.PaymentData, forMerchant As Boolean) As PrintDocJSON
		Dim blankLine As PrintDocLineJSON
		Dim linea As PrintDocLineJSON

		' A single blank row, reused wherever a spacer is needed.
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

		' Offline payments start with an image row and a spacer; online ones start straight with
		' the operator name.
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

		linea = New PrintDocLineJSON() With {
				.Alineado = StringAlignment.Center,
				.TipoFontSize = PrintDocLineJSON.enumTipoFontSize.Expandida,
				.text = payment.Amount.ToString("0.00 €")}
		carta.rows.AddRange({linea, blankLine}) 'linea en blanco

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
			' A captured signature takes precedence: it is printed as an image, and IsPrinted is
			' not consulted.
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
				' IsPrinted False means no signature line is printed. IsOffline is checked before
				' the verification method, so an offline PIN payment prints the contactless line.
				' A method other than "P" prints no method line, only FIRMA NO NECESARIA.
				If payment.IsPrinted = False Then
					Dim tx = ""

					If payment.IsOffline Then
						tx = "OPERACIÓN CONTACTLESS"
					Else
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

					' Six spacer rows leave room to sign above the rule.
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

	''' <summary>
	''' Explicit values: any conversion from a numeric status to this enum depends on them, so none
	''' may be renumbered.
	''' </summary>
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

End Class
