' Runs a UDP price-check server. It wakes every configured display, listens on the configured port
' on a background thread, and answers each packet from a known display IP with a rendered screen.
' For each packet, the text is decoded and filtered, resolved by ClsInfoPrecio with the sender's
' configuration row, drawn through ClsPantallasSG15 into the same command builder, and the bytes
' are sent back to the sender. Arrancar must run before Parar. Parar closes the socket to end the
' loop, puts every display to sleep and clears the shared socket, so Arrancar can start again.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading

Public Class Comunicacion

	''' <summary>
	''' Shared across all instances, so Arrancar binds a socket and starts a thread only while this
	''' is Nothing.
	''' </summary>
	Shared uc As UdpClient
	Dim mTh As Thread
	Dim cmd As IComandosPantalla	'instancio los comandos aquí
	Dim mPuerto As Integer = 9000
	Dim mEsTYC As Boolean
	Dim mDsConfig As DsConfiguracion
	''' <summary>
	''' Shared, so each construction overwrites the currency that every later screen uses.
	''' </summary>
	Shared mMoneda As String

	Sub New(Ds As DsConfiguracion)
		mDsConfig = Ds
		cmd = New ComandosSG15Plus		'cada vez que cambiemos controlador modificar aquí
		Dim RowConfig As DsConfiguracion.LectorPrecio_Config_CabeceraRow = mDsConfig.LectorPrecio_Config_Cabecera.FindByCodigo(1)
		mEsTYC = RowConfig.Aplicacion = 8
		mPuerto = RowConfig.Puerto_UDP
		' A missing or empty currency defaults to "€"; otherwise surrounding spaces are trimmed.
		If RowConfig.IsMonedaNull OrElse RowConfig.Moneda = "" Then
			mMoneda = "€"
		Else
			mMoneda = RowConfig.Moneda.Trim
		End If
	End Sub

	Public Sub Arrancar()

		cmd.DespertarDispositivo()
		EnvioMasivo(cmd.ObtenerBufferComandos)


		If uc Is Nothing Then
			' Pasar el puerto al que se enlazará UdpClient.                   
			Dim RemoteIpEndPoint As New IPEndPoint(IPAddress.Any, mPuerto)
			uc = New UdpClient(RemoteIpEndPoint)
			mTh = New Thread(AddressOf BucleHiloUDP)
			mTh.Start()
		End If

	End Sub

	Private Sub BucleHiloUDP()
		Dim fs As System.IO.FileStream = Nothing
		Dim sw As System.IO.StreamWriter

		'creamos el archivo de log
		Try
			If Directory.Exists(Application.StartupPath & "\LogsServidorPrecios") = False Then
				Directory.CreateDirectory(Application.StartupPath & "\LogsServidorPrecios")
			End If
			' Append adds new entries after the end of an existing log.
			fs = New FileStream(Application.StartupPath & "\LogsServidorPrecios\Servidor.log", FileMode.Append, FileAccess.Write)
			sw = New System.IO.StreamWriter(fs)
			sw.AutoFlush = True
		Catch ex As Exception
			fs = Nothing
			sw = Nothing
		End Try


		Try
			Dim Pantalla As IPantallas = New ClsPantallasSG15(cmd, mMoneda)
			While True
				' Aceptar un mensaje entrante como una matriz de bytes.     
				Dim remoto As New IPEndPoint(IPAddress.Any, mPuerto)
				' Receive blocks until a datagram arrives and overwrites remoto with the sender's
				' endpoint. Closing uc in Parar makes it throw SocketException, which ends the
				' loop.
				Dim bufferEntrada() As Byte = uc.Receive(remoto)
				If bufferEntrada.Length > 0 Then
					Try

						cmd.DespertarDispositivo()
						Dim StrRecibido As String = Encoding.UTF8.GetString(bufferEntrada, 0, bufferEntrada.Length)
						Dim infoPrecio As New ClsInfoPrecio(mEsTYC)
						StrRecibido = cmd.FiltroEntrada(StrRecibido)
						Dim RowsConfigLinea() As DataRow = mDsConfig.LectorPrecio_Config_Lineas.Select(String.Format("IP = '{0}'", remoto.Address.ToString))
						' Only the first line row whose IP equals the sender is used, and packets
						' from unlisted addresses get no reply.
						If RowsConfigLinea.Length > 0 Then
							Dim rowCL As DsConfiguracion.LectorPrecio_Config_LineasRow = CType(RowsConfigLinea(0), DsConfiguracion.LectorPrecio_Config_LineasRow)
							infoPrecio.ObtenerDatosPLU(StrRecibido, rowCL)
							infoPrecio.GenerarPantalla(Pantalla)
							Dim bufferSalida() As Byte = cmd.ObtenerBufferComandos
							uc.Send(bufferSalida, bufferSalida.Length, remoto)
						End If
					Catch ex As Exception
						Try
							sw.WriteLine("{0} -> Error: {1}", DateTime.Now, ex.Message)
						Catch ex2 As Exception
						End Try
					Finally
						' Discard any commands left queued for this packet.
						cmd.ObtenerBufferComandos()
					End Try
				End If

			End While
		Catch sex As SocketException
			Try
				sw.WriteLine("{0} -> Cierre de conexion local: {1}-{2}", DateTime.Now, sex.ErrorCode, sex.Message)
			Catch ex2 As Exception
			End Try
		Catch ex As Exception
			Try
				sw.WriteLine("{0} -> Error: {1}", DateTime.Now, ex.Message)
			Catch ex2 As Exception
			End Try
		End Try

		Try
			sw.WriteLine("{0} -> Finalizado el proceso de lectura.", DateTime.Now)
			sw.Close()
			fs.Close()
			sw.Dispose()
			fs.Dispose()
		Catch ex As Exception

		End Try

	End Sub

	Public Sub Parar()

		uc.Client.Shutdown(SocketShutdown.Both)
		uc.Close()

		mTh.Join(500)
		mTh.Abort()

		cmd.DormirDispositivo()
		EnvioMasivo(cmd.ObtenerBufferComandos)

		uc = Nothing

	End Sub

	Private Sub EnvioMasivo(bEnvio As Byte())

		Dim UdpEnv As New UdpClient()
		Try
		' The same bytes go to every configured line on the listening port. A malformed IP makes
		' IPAddress.Parse throw and skips the remaining sends, while Finally still closes the
		' client.
		For Each Pantalla In mDsConfig.LectorPrecio_Config_Lineas

			Dim sendendpoint As New IPEndPoint(IPAddress.Parse(Pantalla.IP), mPuerto)
			UdpEnv.Send(bEnvio, bEnvio.Length, sendendpoint)
		Next
		Finally
		UdpEnv.Client.Shutdown(SocketShutdown.Both)
		UdpEnv.Close()
		End Try
	End Sub

End Class
