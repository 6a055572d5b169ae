Imports System.ServiceModel
Imports System.ServiceModel.Description
Imports System.Threading
''' <summary>
''' Client for a net.tcp locking service reached through ClientPro.IbloqueoClient: login and logout,
''' locking and unlocking strings, and file transfer, plus an optional websocket broadcast client.
''' Expected order: construct, call Iniciar_Comunicacion to open the channel and log in, then call
''' the lock and file methods, and finally Cerrar_Comunicacion.
''' </summary>
Public Class ClsWCF_Cliente
	Private id_maquina As String
	Private id_aplicacion As String
	Private id_licencia As String
	Private desc_licencia As String
	''' <summary>
	''' The read-only fields keep the raw identifiers. Each Inicializar_Cliente call copies them
	''' into the working fields and encodes those, so reconnecting never encodes a value twice.
	''' </summary>
	ReadOnly id_maquinaSC As String
	ReadOnly id_aplicacionSC As String
	ReadOnly id_licenciaSC As String
	ReadOnly desc_licenciaSC As String
	Private _Tipo_usuario As Integer
	ReadOnly _Direccion As EndpointAddress
	Private WithEvents ClienteBloqueo As ClientPro.IbloqueoClient
	''' <summary>
	''' Icom points at the same proxy as ClienteBloqueo but is assigned only in
	''' Iniciar_Comunicacion; its Faulted event drives the reconnect logic in Icom_Faulted.
	''' </summary>
	Private WithEvents Icom As ICommunicationObject
	Private WithEvents ClienteBroadcast As ClsClienteWebsocketBroadcast
	ReadOnly mlog As ILog
	''' <summary>
	''' Set while closing on purpose, so a Faulted event raised during shutdown does not start a
	''' reconnect.
	''' </summary>
	Dim EstoyCerrandoComunicacion As Boolean = False
	Sub New(ByVal xIp As String, ByVal xPuerto As String, ByVal xId_maquina As String,
					ByVal xId_aplicacion As String, ByVal xId_licencia As String, ByVal xdesc_Licencia As String, ByVal PuertoBroadcast As Integer)
		id_maquinaSC = xId_maquina
		id_aplicacionSC = xId_aplicacion
		id_licenciaSC = xId_licencia
		desc_licenciaSC = xdesc_Licencia
		' Throughout the class the log is switched on only around each write, using the sequence
		' Activar, AnyadirMensaje, Desactivar.
		mlog = New LogEnFichero(zClsAplicacion.Rutas.Logs, "ClWcf", "")
		mlog.Activar()
		_Direccion = New EndpointAddress(String.Format("net.tcp://{0}:{1}", xIp, xPuerto))
		mlog.Desactivar()
		' A broadcast client is created only for a port above zero; otherwise the Broadacaster
		' property hands out a neutral subscriber.
		If PuertoBroadcast > 0 Then
			If ClienteBroadcast IsNot Nothing Then
				ClienteBroadcast.Cerrar()
			End If
			ClienteBroadcast = New ClsClienteWebsocketBroadcast(xIp, PuertoBroadcast)
		Else
			ClienteBroadcast = Nothing
		End If
		Inicializar_Cliente()
	End Sub
	Sub New(ByVal xIp As String, ByVal xPuerto As String, ByVal xId_maquina As String,
					ByVal xId_aplicacion As String, ByVal xId_licencia As String, ByVal xdesc_Licencia As String)
		' Passing port 0 turns the broadcast client off.
		MyClass.New(xIp, xPuerto, xId_maquina, xId_aplicacion, xId_licencia, xdesc_Licencia, 0)
	End Sub
	''' <summary>
	''' Returns "" on success or the exception message on failure. A new proxy is built on every
	''' call because a faulted channel cannot be reused. Re-copying the raw identifiers means "PC1"
	''' is always sent as "UEMx" and never as the Base64 of "UEMx".
	''' </summary>
	Private Function Inicializar_Cliente() As String
		Try
			ClienteBloqueo = New ClientPro.IbloqueoClient(GeneraBinding(), _Direccion)
			id_maquina = id_maquinaSC
			id_aplicacion = id_aplicacionSC
			id_licencia = id_licenciaSC
			desc_licencia = desc_licenciaSC
			Codificar()
		Catch ex As Exception
			mlog.Activar()
			mlog.AnyadirMensaje("inicializar_Cliente: " & ex.Message)
			mlog.Desactivar()
			Return ex.Message
		End Try
		Return ""
	End Function
	''' <summary>
	''' Security is off. Open and close give up after 10 seconds, while send and receive allow 48
	''' hours and 10 seconds, so idle sessions and long transfers are not cut off. Message size,
	''' buffer sizes and the array quota are all the same value, so large file chunks fit.
	''' </summary>
	Private Function GeneraBinding() As NetTcpBinding
		Dim buenoOpenTimeout = New TimeSpan(0, 0, 10)
		Dim buenoCloseTimeout = New TimeSpan(0, 0, 10)
		Dim TimeOut = New TimeSpan(48, 0, 10)
		Dim SendTimeout = New TimeSpan(48, 0, 10)
		Dim lectora = New Xml.XmlDictionaryReaderQuotas()
		lectora.MaxArrayLength = 536870912
		Dim BueBind = New NetTcpBinding With { _
														.MaxConnections = 150, _
														.ListenBacklog = 150, _
														.MaxReceivedMessageSize = 536870912, _
														.MaxBufferSize = 536870912, _
														.MaxBufferPoolSize = 536870912, _
														.ReceiveTimeout = TimeOut, _
														.OpenTimeout = buenoOpenTimeout, _
														.SendTimeout = SendTimeout, _
														.CloseTimeout = buenoCloseTimeout, _
														.ReaderQuotas = lectora, _
														.PortSharingEnabled = False}
		BueBind.Security.Mode = SecurityMode.None
		Return BueBind
	End Function

	''' <summary>
	''' Returns the server's result or -1. If the call throws while the channel is still Opened, it
	''' is retried once.
	''' </summary>
	Public Function Bloquear_cadena(ByVal cad_blo As String) As Integer
		Try
			' The string is passed ByRef and replaced by its Base64 form, so the retry in the
			' catch block sends the already-encoded value.
			CodificardatosSimplex(cad_blo)
			Return Bloquear(id_maquina, id_aplicacion, cad_blo)
		Catch ex As Exception
			mlog.Activar()
			If ClienteBloqueo.State = ServiceModel.CommunicationState.Opened Then
				Try
					Return Bloquear(id_maquina, id_aplicacion, cad_blo)
				Catch ex1 As Exception
					mlog.AnyadirMensaje("Bloqueo:" & ex1.Message)
				End Try
			End If
			mlog.AnyadirMensaje("Bloqueo:" & ex.Message)
			mlog.Desactivar()
		End Try
		Return -1
	End Function
	''' <summary>
	''' Unlike Bloquear_cadena there is no retry; any failure is logged and gives -1.
	''' </summary>
	Public Function Desbloquear_cadena(ByVal cad_blo As String) As Integer
		Try
			CodificardatosSimplex(cad_blo)
			Return Desbloquear(id_maquina, id_aplicacion, cad_blo)
		Catch ex As Exception
			mlog.Activar()
			mlog.AnyadirMensaje(">Desbloqueo: " & ex.Message)
			mlog.Desactivar()
		End Try
		Return -1
	End Function
	''' <summary>
	''' Checks that the server can be reached by opening and closing the proxy, which leaves it
	''' Closed. Returns "" when everything works; otherwise it returns the error text, or the result
	''' of the broadcast Conectar call.
	''' </summary>
	Public Function ProbarConexion() As String
		Try
			ClienteBloqueo.Open()
			ClienteBloqueo.Close()
		Catch ex As ServiceModel.EndpointNotFoundException
			Return ex.Message
		Catch ex As Exception
			Return ex.Message
		End Try
		Try
			If ClienteBroadcast IsNot Nothing Then
				Return ClienteBroadcast.Conectar()
			End If
		Catch ex As Exception
			mlog.Activar()
			mlog.AnyadirMensaje("Cliente broadcast: " & ex.Message)
			mlog.Desactivar()
			Return "Cliente broadcast: " & ex.Message
		End Try
		Return ""
	End Function
	''' <summary>
	''' The flag is set first so that faults during Logout or Close are ignored by Icom_Faulted. The
	''' lock channel and the broadcast client are closed in separate Try blocks, so a failure in one
	''' does not skip the other.
	''' </summary>
	Public Sub Cerrar_Comunicacion()
		EstoyCerrandoComunicacion = True
		mlog.Activar()
		Try
			If Icom.State = ServiceModel.CommunicationState.Opened Then
				Logout(id_maquina, id_aplicacion)
			End If
			ClienteBloqueo.Close()
		Catch ex As Exception
			mlog.AnyadirMensaje("LogOut:" & ex.Message)
		End Try
		Try
			If ClienteBroadcast IsNot Nothing Then
				ClienteBroadcast.Cerrar()
			End If
		Catch ex As Exception
			mlog.AnyadirMensaje("Cerrar_Comunicacion broadcast: " & ex.Message)
		End Try
		mlog.Desactivar()
	End Sub
	''' <summary>
	''' Return codes: 1 means connected, 0 means the login found no such user (the channel is
	''' closed), -1 means the endpoint was not found, -2 means any other open or login error, and -3
	''' means the broadcast connection failed.
	''' </summary>
	Public Function Iniciar_Comunicacion() As Integer
		Try
			EstoyCerrandoComunicacion = False
			ClienteBloqueo.Open()
			' Under Mono a net.tcp channel factory opens inside a transaction scope it leaves as this thread's
			' ambient transaction, which every later SQL connection of the thread would try to enlist in.
			System.Transactions.Transaction.Current = Nothing
			' Assigning this WithEvents field moves the Faulted handler from the old proxy to the
			' current one.
			Icom = ClienteBloqueo
			_Tipo_usuario = Login(id_maquina, id_aplicacion, id_licencia, desc_licencia)
			If _Tipo_usuario = Iusuario.NoExiste Then
				ClienteBloqueo.Close()
				Return 0
			End If
		Catch ex As ServiceModel.EndpointNotFoundException
			mlog.Activar()
			mlog.AnyadirMensaje("LogIn:" & ex.Message)
			mlog.Desactivar()
			Return -1
		Catch ex As Exception
			mlog.Activar()
			mlog.AnyadirMensaje("LogIn:" & ex.Message)
			mlog.Desactivar()
			Return -2
		End Try
		Try
			If ClienteBroadcast IsNot Nothing Then
				Dim ms = ClienteBroadcast.Conectar()
				If ms <> "" Then
					Return -3
				End If
			End If
		Catch ex As Exception
			mlog.Activar()
			mlog.AnyadirMensaje("inicializar_Cliente broadcast: " & ex.Message)
			mlog.Desactivar()
			Return -3
		End Try
		Return 1
	End Function

	''' <summary>
	''' Replaces the caller's variable with the Base64 of its UTF-8 bytes; DecodificarDatosSimplex
	''' reverses it.
	''' </summary>
	Private Sub CodificardatosSimplex(ByRef cadena As String)
		Dim bytes As Byte() = System.Text.Encoding.UTF8.GetBytes(cadena)
		cadena = Convert.ToBase64String(bytes)
	End Sub
	Private Function DecodificarDatosSimplex(ByVal token As String) As String
		Dim bytes As Byte() = Convert.FromBase64String(token)
		Return System.Text.Encoding.UTF8.GetString(bytes)
	End Function

	''' <summary>
	''' desc_licencia is sent to Login without encoding.
	''' </summary>
	Private Sub Codificar()
		CodificardatosSimplex(id_maquina)
		CodificardatosSimplex(id_aplicacion)
		CodificardatosSimplex(id_licencia)
	End Sub
	''' <summary>
	''' Downloads the file in chunks. Each request sends "&lt;decompressed bytes written so
	''' far&gt;:S" to ask for gzip, or ":N" to ask for none, and afterwards reads MDCTestigo back as
	''' the server's reply. On any failure the partial local file is deleted and False is returned.
	''' </summary>
	Public Function RecibirFicheroRemoto(ByVal RutaRemota As String, ByVal RutaLocal As String, ByVal NombreFichero As String) As Boolean
		Dim recibido As Byte()
		Dim MDCTestigo As String = ""
		Dim Md5boject As New System.Security.Cryptography.MD5CryptoServiceProvider
		Dim Fich As IO.FileInfo = My.Computer.FileSystem.GetFileInfo(RutaLocal + "\" + NombreFichero)
		Dim stream_salida As IO.FileStream

		Try
			stream_salida = Fich.Open(IO.FileMode.Create, IO.FileAccess.Write, IO.FileShare.None)
		Catch ex As Exception
			Return False
		End Try
		' Compression is not requested for names containing .jpg, .jpeg, .zip, .rar or .gz. The
		' test uses Contains, so "a.zip.txt" is also left uncompressed.
		Dim ComprimirServidor As Boolean = (Not NombreFichero.Contains(".jpg") AndAlso Not NombreFichero.Contains(".jpeg") AndAlso Not NombreFichero.Contains(".zip") AndAlso Not NombreFichero.Contains(".rar") AndAlso Not NombreFichero.Contains(".gz"))
		Dim TestCompress As String
		If ComprimirServidor Then
			TestCompress = ":S"
		Else
			TestCompress = ":N"
		End If
		Try
			Dim bytesrecividosCabecera As Long = 0
			Dim salir As Boolean = False
			Dim BytesTotales As Long = 0
			Do
				' For example, if the first chunk decompresses to 1000 bytes, the next request is
				' "1000:S".
				MDCTestigo = bytesrecividosCabecera.ToString("0") & TestCompress
				recibido = ClienteBloqueo.Recibir_archivo(RutaRemota, NombreFichero, MDCTestigo)
				If recibido Is Nothing Then
					stream_salida.Close()
					stream_salida.Dispose()
					Fich.Delete()
					Return False
				End If
				' A reply starting with "N" or "S" is a chunk reply: "S" marks the last chunk, "N"
				' asks for more, and the rest of the text is an MD5 hash. Any other reply is the
				' MD5 hash of one uncompressed block, which ends the loop.
				If MDCTestigo.StartsWith("N") OrElse MDCTestigo.StartsWith("S") Then
					' BitConverter.ToString gives hyphenated uppercase hex such as "0A-1B-...".
					' Compressed chunks skip the hash check.
					If Not ComprimirServidor AndAlso BitConverter.ToString(Md5boject.ComputeHash(recibido)) <> MDCTestigo.Substring(1) Then
						stream_salida.Close()
						stream_salida.Dispose()
						Fich.Delete()
						Return False
					Else
						salir = MDCTestigo.StartsWith("S")
					End If
				Else
					If BitConverter.ToString(Md5boject.ComputeHash(recibido)) <> MDCTestigo Then
						stream_salida.Close()
						stream_salida.Dispose()
						Fich.Delete()
						Return False
					End If
					' A single-block reply is written as it is, without decompressing.
					ComprimirServidor = False
					salir = True
				End If
				' BytesTotales counts the bytes actually received; the offset sent to the server
				' comes from bytesrecividosCabecera instead.
				BytesTotales += recibido.Length
				Dim stream As New IO.MemoryStream(recibido)
				Dim stream_gz As IO.Stream
				If ComprimirServidor Then
					stream_gz = New System.IO.Compression.GZipStream(stream, System.IO.Compression.CompressionMode.Decompress)
				Else
					stream_gz = stream
				End If
				Dim leido As Integer = 0
				Dim bytes(524288) As Byte
				Dim bytesrecividosdescomprimidos As Long = 0
				' Copies until Read returns 0. Writing zero bytes on that last pass has no effect.
				Do
					leido = stream_gz.Read(bytes, 0, bytes.Length)
					stream_salida.Write(bytes, 0, leido)
					bytesrecividosdescomprimidos += leido
				Loop While leido > 0
				stream_gz.Close()
				stream.Close()
				stream_gz.Dispose()
				stream.Dispose()
				bytesrecividosCabecera += bytesrecividosdescomprimidos
			Loop While Not salir
			stream_salida.Close()
			stream_salida.Dispose()
			Return True
		Catch
			stream_salida.Close()
			stream_salida.Dispose()
			Fich.Delete()
			Return False
		End Try

	End Function
	''' <summary>
	''' Makes one request with an empty MDCTestigo and no chunking or compression. The bytes are
	''' returned only if their MD5 matches the hash sent back by the server.
	''' </summary>
	Public Function LeerDatosRemotos(ByVal RutaRemota As String, ByVal NombreFichero As String) As Byte()
		Dim recibido As Byte()
		Dim MDCTestigo As String = ""
		Dim Md5boject As New System.Security.Cryptography.MD5CryptoServiceProvider
		recibido = ClienteBloqueo.Recibir_archivo(RutaRemota, NombreFichero, MDCTestigo)
		If recibido IsNot Nothing Then
			If BitConverter.ToString(Md5boject.ComputeHash(recibido)) <> MDCTestigo Then
				Return Nothing
			Else
				Return recibido
			End If
		Else
			Return Nothing
		End If

	End Function
	''' <summary>
	''' Reads the whole file into memory and sends it with its MD5 hash; the result is True only
	''' when the server returns 1.
	''' </summary>
	Public Function EnviarFicheroRemoto(ByVal RutaLocal As String, ByVal RutaRemota As String, ByVal NombreFichero As String) As Boolean
		Dim Md5boject As New System.Security.Cryptography.MD5CryptoServiceProvider
		Dim datos As Byte() = My.Computer.FileSystem.ReadAllBytes(RutaLocal + "\" + NombreFichero)
		Dim MDCTestigo As String = BitConverter.ToString(Md5boject.ComputeHash(datos))
		Return ClienteBloqueo.Enviar_archivo(RutaRemota, NombreFichero, datos, MDCTestigo) = 1
	End Function
	''' <summary>
	''' Same as EnviarFicheroRemoto, but for a buffer already in memory.
	''' </summary>
	Public Function GrabarDatosRemotos(ByVal RutaRemota As String, ByVal NombreFichero As String, ByVal DatosBin As Byte()) As Boolean
		Dim Md5boject As New System.Security.Cryptography.MD5CryptoServiceProvider
		Dim MDCTestigo As String = BitConverter.ToString(Md5boject.ComputeHash(DatosBin))
		If ClienteBloqueo.Enviar_archivo(RutaRemota, NombreFichero, DatosBin, MDCTestigo) = 1 Then
			Return True
		Else
			Return False
		End If
	End Function


	Private Function Login(ByVal id_mac As String, ByVal id_apli As String, ByVal id_lic As String, ByVal desc_lic As String) As Integer
		Return ClienteBloqueo.Login(id_mac, id_apli, id_lic, desc_lic)
	End Function

	Private Function Logout(ByVal id_mac As String, ByVal id_apli As String) As Integer
		Return ClienteBloqueo.Logout(id_mac, id_apli)
	End Function
	''' <summary>
	''' These parameters hide the fields of the same name; callers pass in the encoded field values.
	''' </summary>
	Private Function Bloquear(ByVal id_maquina As String, ByVal id_aplicacion As String, ByVal cad_blo As String) As Integer
		Return ClienteBloqueo.Bloquear(id_maquina, id_aplicacion, cad_blo)
	End Function

	Private Function Desbloquear(ByVal id_maquina As String, ByVal id_aplicacion As String, ByVal cad_blo As String) As Integer
		Return ClienteBloqueo.Desbloquear(id_maquina, id_aplicacion, cad_blo)
	End Function

	''' <summary>
	''' Makes up to three attempts (i = 0, 1, 2) to rebuild the proxy and log in again. Exit Do on
	''' success leaves i at 2 or below, so the message box appears only when all three attempts
	''' fail. The loop stops at once if a deliberate close has started.
	''' </summary>
	Private Sub Icom_Faulted(sender As Object, e As EventArgs) Handles Icom.Faulted
		Dim i As Integer = 0
		Do
			Try
				If EstoyCerrandoComunicacion Then Exit Sub
				' Abort comes first because a faulted channel cannot be closed gracefully.
				ClienteBloqueo.Abort()
				If Icom.State <> CommunicationState.Closed Then Icom.Close()
				' Iniciar_Comunicacion also points Icom at the new proxy, so a later fault is
				' caught again.
				If Inicializar_Cliente() = "" AndAlso Iniciar_Comunicacion() = 1 Then
					mlog.Activar()
					mlog.AnyadirMensaje("Cliente Reconectado")
					mlog.Desactivar()
					Exit Do
				End If
			Catch ex As Exception
				mlog.Activar()
				mlog.AnyadirMensaje("Cliente Faulted" & ex.Message)
				mlog.Desactivar()
			End Try
			i += 1
		Loop While i <= 2
		If i > 2 Then
			mlog.Activar()
			mlog.AnyadirMensaje("Cliente Faulted")
			mlog.Desactivar()
			zInterCU.MessageBoxOk(Traducs.Traducs.Traduc(9792), zMsgBox.EstiloBasico.Medio, 0, False)
		End If
	End Sub
	Public Function DameDireccionUtilizada() As String
		Return _Direccion.Uri.Authority
	End Function
	''' <summary>
	''' Returns a SuscriptorNeutro when there is no broadcast client, so callers never receive
	''' Nothing.
	''' </summary>
	Public ReadOnly Property Broadacaster As ISuscriptorNotificador
		Get
			If ClienteBroadcast Is Nothing Then
				Return New SuscriptorNeutro
			Else
				Return ClienteBroadcast
			End If
		End Get
	End Property

End Class

''' <summary>
''' Builds client channels and service hosts for the IService contract. The protocol, IP, port,
''' subdirectory and binding fields must be set before either call.
''' </summary>
Public Class WCF_ServiceFactory(Of IService)
	Public sProtocol As String = ""
	Public sIP As String = ""
	Public Port As Integer
	Public sSubdir As String = ""
	Public Binding As System.ServiceModel.Channels.Binding

	Public EnableMetadataPublishing As Boolean = True

	Private _sEndpointTemplate As String = "{0}://{1}:{2}{3}" ' protocol://ipaddres:port/subdirectory

	''' <summary>
	''' Each call builds a new ChannelFactory; nothing is cached.
	''' </summary>
	Public Function GetClient() As IService
		Dim EndpointClient As New System.ServiceModel.EndpointAddress(_sEndpointClientAddress)
		Dim ChannelFactoryWf As New System.ServiceModel.ChannelFactory(Of IService)(Binding, EndpointClient)
		Return ChannelFactoryWf.CreateChannel()
	End Function
	''' <summary>
	''' Only configures the host; the caller starts it with ArrancarThread.
	''' </summary>
	Public Function GetServer(Of Service)() As WCF_ServiceHost
		Dim ServiceHostWf As New WCF_ServiceHost With { _
																											.TypeOfInterfaceService = GetType(IService), _
																											.TypeOfService = GetType(Service), _
																											.ChannelBinding = Binding, _
																											.baseAddress = New Uri(_sEndpointServerAddress), _
																											.EnableMetadataPublishing = EnableMetadataPublishing}

		Return ServiceHostWf
	End Function

	Private Function _sEndpointClientAddress() As String
		Return String.Format(_sEndpointTemplate, sProtocol, sIP, Port, sSubdir)
	End Function

	''' <summary>
	''' An empty IP falls back to localhost for the listening address.
	''' </summary>
	Private Function _sEndpointServerAddress() As String
		Dim sIP_Local As String = sIP
		If sIP_Local Is Nothing OrElse sIP_Local = "" Then sIP_Local = "localhost"

		Return String.Format(_sEndpointTemplate, sProtocol, sIP_Local, Port, sSubdir)
	End Function
End Class

''' <summary>
''' Runs a ServiceHost on its own thread. ArrancarThread starts that thread and blocks until
''' Arrancar has published its result in mErrorInicializacion. The thread then idles until
''' mEjecutarHilo becomes False, and closes the host itself.
''' </summary>
Public Class WCF_ServiceHost
	Implements IDisposable
	Dim disposedValue As Boolean = False        ' Detectar llamadas redundantes
	Dim mEjecutarHilo As Boolean
	Dim mHiloEjecucion As Threading.Thread
	Dim HostServicio As ServiceHost
	Dim EndPointWeb As ServiceEndpoint

	Dim mErrorInicializacion As String

	Public EnableMetadataPublishing As Boolean

	Public baseAddress As System.Uri
	Public sEndPointAddress As String = ""
	Public TypeOfService As Type
	Public TypeOfInterfaceService As Type
	Public ChannelBinding As Channels.Binding

	Public Function ArrancarThread() As String
		' Nothing means the result is not known yet and is polled below; Arrancar always replaces
		' it with a string.
		mErrorInicializacion = Nothing

		' A restart first stops the thread that is already running.
		If mEjecutarHilo Then DetenerThread()

		mEjecutarHilo = True
		mHiloEjecucion = New Threading.Thread(AddressOf mRutinaSegundoPlano)
		mHiloEjecucion.Start()

		' hay que esperar a que el arranque de la comunicación de éxito o no
		While mErrorInicializacion Is Nothing
			Threading.Thread.Sleep(100)
		End While

		' The polling loop above checks every 100 ms. The return value is "" if the host opened,
		' or the exception message if it did not.
		Return mErrorInicializacion
	End Function

	Public Sub DetenerThread()
		If Not mEjecutarHilo Then Return
		If mHiloEjecucion Is Nothing Then
			mEjecutarHilo = False
		Else
			mEjecutarHilo = False
			' Gives the thread 3 seconds to leave its loop and close the host, then aborts it.
			If Not mHiloEjecucion.Join(3000) Then mHiloEjecucion.Abort()
			mHiloEjecucion = Nothing
		End If
	End Sub

	''' <summary>
	''' Opening, waiting and closing all happen on this one thread, so the host lives exactly as
	''' long as the loop.
	''' </summary>
	Private Sub mRutinaSegundoPlano()
		Arrancar()

		While mEjecutarHilo
			Threading.Thread.Sleep(100)
		End While

		Detener()
	End Sub


	Public Function HiloArrancado() As Boolean
		Return mEjecutarHilo
	End Function

	''' <summary>
	''' Detener runs first so a leftover host is closed before a new one is made.
	''' </summary>
	Protected Sub Arrancar()

		Try
			Detener()

			HostServicio = New ServiceHost(TypeOfService, New System.Uri() {baseAddress})

			If EnableMetadataPublishing Then
				Dim behaviour = New ServiceMetadataBehavior()
				behaviour.HttpGetEnabled = True
				CObj(behaviour.MetadataExporter).PolicyVersion = PolicyVersion.Policy15 ' late-bound: Mono's WCF has no such setter, and an early-bound call fails the whole method there
				HostServicio.Description.Behaviors.Add(behaviour)
			End If

			' sEndPointAddress is relative to baseAddress; "" means the base address itself.
			EndPointWeb = HostServicio.AddServiceEndpoint(TypeOfInterfaceService,
																										ChannelBinding, sEndPointAddress)

			HostServicio.Open()

		Catch ex As Exception
			mErrorInicializacion = ex.Message
		End Try

		If mErrorInicializacion Is Nothing Then mErrorInicializacion = ""
	End Sub

	''' <summary>
	''' If Close throws, Abort is used instead so the host is still released and cleared.
	''' </summary>
	Protected Sub Detener()
		Try
			If HostServicio IsNot Nothing Then
				HostServicio.Close()
				HostServicio = Nothing
			End If


		Catch ex As Exception
			If HostServicio IsNot Nothing Then HostServicio.Abort()
			HostServicio = Nothing
		End Try
	End Sub

	''' <summary>
	''' zLiberarRecursos runs only on the first call; later calls do nothing.
	''' </summary>
	Protected Overridable Sub Dispose(disposing As Boolean)
		If Not Me.disposedValue Then
			zLiberarRecursos()
		End If
		Me.disposedValue = True
	End Sub

	' Código agregado por Visual Basic para implementar el modelo Disposable correctamente.
	Public Sub Dispose() Implements IDisposable.Dispose
		' No cambie este código. Coloque el código de limpieza arriba en Dispose(disposing As Boolean).
		Dispose(True)
		GC.SuppressFinalize(Me)
	End Sub
	''' <summary>
	''' DetenerThread makes the thread call Detener itself. The second Detener call does nothing
	''' once HostServicio is Nothing.
	''' </summary>
	Private Sub zLiberarRecursos()
		If mHiloEjecucion IsNot Nothing Then DetenerThread()
		Detener()
	End Sub
End Class
