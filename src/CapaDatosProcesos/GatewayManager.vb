' Builds and owns the payment gateways a terminal can use, keyed by gateway kind.
' InitializeGateways reads the active rows of config.Lin(1) and picks rows by Tipo and, for
' Android devices, by the device IP. For each match it builds the GatewayBase subclass, gives it a
' display as Printer, opens a session where that class asks for one, and adds it to _gateways.
' Every loop leaves after its first matching row, so each kind is registered at most once.
' Notificar only records the time of the last activity, and Dispose releases every gateway in the
' dictionary.
Imports System.Collections.ObjectModel
Imports CapaUtil
Imports CapaDatosProcesos.ClearOne.Configuracion
Imports CapaDatosProcesos.PasarelasPago.Impresion
Imports Newtonsoft.Json

Partial Public Class GatewayManager
	Implements IDisposable

	'ID de la terminal
	Private ReadOnly _terminalId As Integer
	''' <summary>
	''' Time of the most recent Notificar call.
	''' </summary>
	Private _lastActivity As DateTime
	''' <summary>
	''' Supplies the device type, the handheld flag and the IP that InitializeGateways branches and
	''' filters on.
	''' </summary>
	Private ReadOnly _device As Perifericos.IdenticadorDispositivo

	''' <summary>
	''' Datos del Terminal
	''' </summary>
	''' <remarks>En el caso de android - en Black el ComPort es el puerto de salida</remarks>
	Private ReadOnly _terminalPrinter As CapaDatos.DsImpresoras.ImpresorasRow

	''' <summary>
	''' Holds one gateway per TipoPasarela. Dictionary.Add throws on a repeated key, so no two
	''' blocks may register the same kind on one device.
	''' </summary>
	Private _gateways As Dictionary(Of PaymentGatewayManager.TipoPasarela, GatewayBase)

	Private _currentPayment As PaymentGatewayManager.PaymentData

	Private ReadOnly _log As ILog

	Private Shared ReadOnly _primaryOrder As ReadOnlyCollection(Of PaymentGatewayManager.TipoPasarela)
	Private Shared ReadOnly _secondaryOrder As ReadOnlyCollection(Of PaymentGatewayManager.TipoPasarela)

	Private _disposed As Boolean

	''' <summary>
	''' Each block below tests the device type, filters the active rows of config.Lin(1) by Tipo and
	''' keeps only the first match. testMode reaches only the PaymentsenseGateway constructor.
	''' </summary>
	Private Sub InitializeGateways(config As GatewayConfigData, testMode As Boolean)

		' Names the terminal and, on a handheld, its IP, so log lines from several devices can be
		' told apart.
		_log.AnyadirMensaje("PASARELAS DE PAGO - Inicializando gestor Terminal {0} {1}", {_terminalId, If(_device.SoyHandy, $"Handy {_device.IP}", "TPV")})

		If _device.Tipo = Perifericos.IdenticadorDispositivo.TipoDispositivo.Galvonia Then

			'Solo uno!

			For Each row As CapaDatos.DsConfigPasarelaPago.Config_VisaPayLink_HTTP_LineasRow In config.Lin(1).Select("Activo = True AND Tipo = 6")

				' Handy gateways get a StatusDisplayForm as Printer and Android ones a
				' TransactionForm; every block below keeps that split.
				Dim Visapay_Sola As New PrintingGateway(row.Servidor, False, row.Descripcion, row.ReciboClienteTipoImp, row.ReciboEstablecimientoTipoImp, _log)

				'Pasarela siempre con una impresora
				Visapay_Sola.Printer = New StatusDisplayForm

				'Abrir QR de pago previo
				Visapay_Sola.PasarelaInit()
				' The key is fixed by the block rather than read from the row, so without Exit For
				' a second Tipo 6 row would make Add throw.
				_gateways.Add(PaymentGatewayManager.TipoPasarela.GlobalPaymentDesdeTPV, Visapay_Sola)
				Exit For

			Next

		End If

		If _device.Tipo = Perifericos.IdenticadorDispositivo.TipoDispositivo.Android Then
			For Each row As CapaDatos.DsConfigPasarelaPago.Config_VisaPayLink_HTTP_LineasRow In config.Lin(1).Select("Activo = True AND Tipo = 7")

				If row.Servidor.Split(":"c)(0) = _device.IP Then
					' True selects remote mode, in which PrintingGateway reports
					' GlobalPaymentDesdeAndroid and defaults to RemotePort.
					Dim Visapay_Sola As New PrintingGateway(row.Servidor, True, row.Descripcion, row.ReciboClienteTipoImp, row.ReciboEstablecimientoTipoImp, _log)

					'Pasarela siempre con una impresora
					Visapay_Sola.Printer = New TransactionForm

					'Abrir QR de pago previo
					Visapay_Sola.PasarelaInitRemota()
					' PasarelaInitRemota logs failures instead of throwing, so the gateway is
					' registered even when the app did not answer.
					_gateways.Add(PaymentGatewayManager.TipoPasarela.GlobalPaymentDesdeAndroid, Visapay_Sola)
					Exit For
				End If
			Next
		End If

		If _device.Tipo = Perifericos.IdenticadorDispositivo.TipoDispositivo.Galvonia Then
			For Each row As CapaDatos.DsConfigPasarelaPago.Config_VisaPayLink_HTTP_LineasRow In config.Lin(1).Select("Activo = True AND Tipo = 8")
				' Differs from the Android block only in the third argument, which is False here,
				' and in the display it gets.
				Dim TefEmbedBlack_Sola As New HttpTerminalGateway(row.Servidor, 0, False, 0, row.TipoImpresion, _log, config.GeneralConfig.PaytefHTTP_NO_TarjetaEnDevolucion)
				TefEmbedBlack_Sola.Printer = New StatusDisplayForm()
				_gateways.Add(PaymentGatewayManager.TipoPasarela.PaytefHTTPDesdeTPV, TefEmbedBlack_Sola)

				Exit For
			Next
		End If

		If _device.Tipo = Perifericos.IdenticadorDispositivo.TipoDispositivo.Android Then
			' zSQL.Cadena turns the IP into a literal for the DataTable.Select filter, so only a
			' row whose Servidor equals the IP exactly is taken.
			For Each row As CapaDatos.DsConfigPasarelaPago.Config_VisaPayLink_HTTP_LineasRow In config.Lin(1).Select($"Activo = True AND Tipo = 9 AND Servidor = {zSQL.Cadena(_device.IP)}")
				Dim TefEmbedAndroid_Sola As New HttpTerminalGateway(row.Servidor, 0, True, 0, row.TipoImpresion, _log, config.GeneralConfig.PaytefHTTP_NO_TarjetaEnDevolucion)
				TefEmbedAndroid_Sola.Printer = New TransactionForm
				_gateways.Add(PaymentGatewayManager.TipoPasarela.PaytefHTTPDesdeAndroid, TefEmbedAndroid_Sola)
				Exit For

			Next
		End If

		If _device.Tipo = Perifericos.IdenticadorDispositivo.TipoDispositivo.Galvonia Then
			For Each row As CapaDatos.DsConfigPasarelaPago.Config_VisaPayLink_HTTP_LineasRow In config.Lin(1).Select("Activo = True AND Tipo = 3")
				Dim Terminal_Sola As New TerminalGateway(row.Servidor, False, _log)
				Terminal_Sola.Printer = New StatusDisplayForm()
				_gateways.Add(PaymentGatewayManager.TipoPasarela.EcopaynetDesdeTPV, Terminal_Sola)
				Exit For

			Next
		End If

		If _device.Tipo = Perifericos.IdenticadorDispositivo.TipoDispositivo.Android Then
			For Each row As CapaDatos.DsConfigPasarelaPago.Config_VisaPayLink_HTTP_LineasRow In config.Lin(1).Select($"Activo = True AND Tipo = 11 AND Servidor = {zSQL.Cadena(_device.IP)}")
				Dim Terminal_Sola As New TerminalGateway(row.Servidor, True, _log)
				Terminal_Sola.Printer = New TransactionForm()
				_gateways.Add(PaymentGatewayManager.TipoPasarela.EcopaynetDesdeAndroid, Terminal_Sola)
				Exit For

			Next
		End If

		'ClearOne
		If _device.Tipo = Perifericos.IdenticadorDispositivo.TipoDispositivo.Galvonia Then
			For Each row As CapaDatos.DsConfigPasarelaPago.Config_VisaPayLink_HTTP_LineasRow In config.Lin(1).Select("Activo = True AND Tipo = 12")
				' For Tipo 12 rows, Servidor holds a JSON document rather than an address. If it
				' cannot be deserialized, the exception is not caught here and ends
				' InitializeGateways, so later blocks do not run.
				Dim clearOneConfig As ClsClearOnePOCOConfig = JsonConvert.DeserializeObject(Of ClsClearOnePOCOConfig)(row.Servidor)

				' Unlike the other gateways, this one also receives the terminal's printer row.
				Dim Gestor As New PrinterGateway(clearOneConfig, _terminalPrinter, _log)

				Gestor.Printer = New StatusDisplayForm()

				'Conectar
				Gestor.ClearOneInit()

				_gateways.Add(PaymentGatewayManager.TipoPasarela.ClearOne, Gestor)
				Exit For

			Next
		End If


		'DAM1

		If _device.Tipo = Perifericos.IdenticadorDispositivo.TipoDispositivo.Galvonia Then
			For Each row As CapaDatos.DsConfigPasarelaPago.Config_VisaPayLink_HTTP_LineasRow In config.Lin(1).Select("Activo = True AND Tipo = 24")
				Try
					' The two flags come from TipoImpresion: 0 gives (False, True), 1 gives (True,
					' True) and 2 gives (False, False).
					Dim Gestor As New PaymentsenseGateway(row.Apikey, row.Login, row.SecretKey, row.Descripcion, row.Servidor, row.TipoImpresion = 1, row.TipoImpresion <> 2, config.GeneralConfig, testMode, _log)
					Gestor.Printer = New StatusDisplayForm()
					_gateways.Add(PaymentGatewayManager.TipoPasarela.DojoPAC, Gestor)
					Exit For

				Catch ex As Exception
					' A constructor failure leaves DojoPAC unregistered and skips any later Tipo
					' 24 rows. The exception is not logged.
					Exit For
				End Try

			Next
		End If

		If _device.Tipo = Perifericos.IdenticadorDispositivo.TipoDispositivo.Android Then

			For Each row As CapaDatos.DsConfigPasarelaPago.Config_VisaPayLink_HTTP_LineasRow In config.Lin(1).Select($"Activo = True AND Servidor = {zSQL.Cadena(_device.IP)} AND Tipo = 27")
				Dim reciboClienteTiposImpresion As TipoImpresionUnReciboEnVenta
				Dim reciboEstableTiposImpresion As TipoImpresionUnReciboEnVenta

				' Only TipoImpresion 0 keeps the row's receipt settings; any other value turns off
				' both receipts.
				If row.TipoImpresion = 0 Then
					reciboClienteTiposImpresion = row.ReciboClienteTipoImp
					reciboEstableTiposImpresion = row.ReciboEstablecimientoTipoImp
				Else
					reciboClienteTiposImpresion = TipoImpresionUnReciboEnVenta.NoImprimir
					reciboEstableTiposImpresion = TipoImpresionUnReciboEnVenta.NoImprimir
				End If

				' Built from its kind and the two receipt settings only, with no address and no
				' Printer.
				Dim Gestor As New PrintablePaymentGateway(PaymentGatewayManager.TipoPasarela.DojoPocketSoloAndroid, reciboClienteTiposImpresion, reciboEstableTiposImpresion)
				_gateways.Add(PaymentGatewayManager.TipoPasarela.DojoPocketSoloAndroid, Gestor)
				Exit For
			Next
		ElseIf _device.Tipo = Perifericos.IdenticadorDispositivo.TipoDispositivo.Galvonia Then
			' On Galvonia this entry is added with no configuration row and with both receipts set
			' to Imprimir. The ElseIf keeps the two branches from ever adding the key twice.
			Dim Gestor As New PrintablePaymentGateway(PaymentGatewayManager.TipoPasarela.DojoPocketSoloAndroid, TipoImpresionUnReciboEnVenta.Imprimir, TipoImpresionUnReciboEnVenta.Imprimir)
			_gateways.Add(PaymentGatewayManager.TipoPasarela.DojoPocketSoloAndroid, Gestor)
		End If

		'Global Payment

		If _device.Tipo = Perifericos.IdenticadorDispositivo.TipoDispositivo.Galvonia Then
			For Each row As CapaDatos.DsConfigPasarelaPago.Config_VisaPayLink_HTTP_LineasRow In config.Lin(1).Select("Activo = True AND Tipo = 28")
				' Gets the row's own customer and merchant receipt settings, unlike the Tipo 8 and
				' Tipo 3 blocks.
				Dim Gestor As New GlobalPaymentsGateway(row.Servidor, _log, row.ReciboClienteTipoImp, row.ReciboEstablecimientoTipoImp)
				Gestor.Printer = New StatusDisplayForm()
				_gateways.Add(PaymentGatewayManager.TipoPasarela.GlobalPaymentAgnosticaTPV, Gestor)
				Exit For

			Next
		End If

		'Agnóstica

		If _device.Tipo = Perifericos.IdenticadorDispositivo.TipoDispositivo.Android Then

			For Each row As CapaDatos.DsConfigPasarelaPago.Config_VisaPayLink_HTTP_LineasRow In config.Lin(1).Select($"Activo = True AND Servidor = {zSQL.Cadena(_device.IP)} AND Tipo = 29")
				' Same class as the Tipo 27 block, but it passes the row's receipt settings
				' without checking TipoImpresion.
				Dim Gestor As New PrintablePaymentGateway(PaymentGatewayManager.TipoPasarela.GlobalPaymentAgnosticaAndroid, row.ReciboClienteTipoImp, row.ReciboEstablecimientoTipoImp)
				_gateways.Add(PaymentGatewayManager.TipoPasarela.GlobalPaymentAgnosticaAndroid, Gestor)
				Exit For

			Next
		End If

		If _device.Tipo = Perifericos.IdenticadorDispositivo.TipoDispositivo.Galvonia Then
			For Each row As CapaDatos.DsConfigPasarelaPago.Config_VisaPayLink_HTTP_LineasRow In config.Lin(1).Select("Activo = True AND Tipo = 30")
				Try
					' A failing constructor is swallowed, as in the Tipo 24 block, and HoneiTPV is
					' left out.
					Dim Gestor As New HoneiPaymentGateway(row.Apikey, row.Descripcion, row.SecretKey, _log)
					Gestor.Printer = New StatusDisplayForm()
					_gateways.Add(PaymentGatewayManager.TipoPasarela.HoneiTPV, Gestor)
					Exit For

				Catch ex As Exception
					Exit For
				End Try
			Next
		End If

		If _device.Tipo = Perifericos.IdenticadorDispositivo.TipoDispositivo.Android Then
			For Each row As CapaDatos.DsConfigPasarelaPago.Config_VisaPayLink_HTTP_LineasRow In config.Lin(1).Select($"Activo = True AND Tipo = 31 AND Servidor = {zSQL.Cadena(_device.IP)}")
				' Tipo 31 rows reuse TerminalGateway, the class behind EcopaynetDesdeAndroid,
				' under the HoneiAndroid key.
				Dim Gestor As New TerminalGateway(row.Servidor, True, _log)
				Gestor.Printer = New TransactionForm
				_gateways.Add(PaymentGatewayManager.TipoPasarela.HoneiAndroid, Gestor)
				Exit For

			Next

		End If

	End Sub


	''' <summary>
	''' The till notifies the gateways after each sale; what a gateway does with it is in no file,
	''' so only the time of the last activity is kept.
	''' </summary>
	Public Sub Notificar()
		_lastActivity = DateTime.Now
	End Sub

	Public Sub Dispose() Implements IDisposable.Dispose
		' With no dictionary there is nothing to release.
		If _gateways IsNot Nothing Then
			For Each gateway As GatewayBase In _gateways.Values
				' Each gateway frees its own resources; PrintingGateway, for one, disposes its
				' cancellation source and its HTTP client.
				gateway.Dispose()
			Next
		End If
		' Records that the manager has been released.
		_disposed = True
	End Sub
End Class
