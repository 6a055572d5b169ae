' Drives a certified scale through a separate communication program, reached over a serial port or
' a TCP socket. Commands are fixed-width ASCII text ending in CRLF, and replies are parsed by
' fixed character positions. The constructor reads the link settings, finds and may launch the
' program named by mBalExe, checks its file version and the MD5 of mDllBdp, connects, registers
' this instance as the shared PC scale and sends command 069 to learn whether tare is allowed.
' Each operation passes through zEpelsa_EnviarRecibir and then one of three reply parsers, which
' set an error code and kill the program on a KO666 reply.
Imports System.Net.Sockets
Imports Formularios
Imports System.IO
Imports System.IO.Ports
Imports System.Security.Cryptography
''' <summary>
''' Implements the HAL_Balanza overrides by turning each scale, tare, display or drawer action into
''' one command plus a parse of its reply.
''' </summary>
Public Class HAL_BalanzaEpelsaHomologada
	Inherits HAL_Balanza

	''' <summary>
	''' Stay Nothing in serial mode. LiberarRecursos tests both before it sends the finish command
	''' over TCP.
	''' </summary>
	Private ClienteTCP As TcpClient
	Private Stream As NetworkStream
	''' <summary>
	''' Replaced only when PuertoEnlace holds non-numeric text that does not start with COM, and
	''' that also turns off launching the local program.
	''' </summary>
	Private mServer As String = "127.0.0.1"
	Private mPort As Integer = DefaultPort
    ''' <summary>
    ''' Used whenever the configured TCP port is missing, unparsable or out of range.
    ''' </summary>
    Private Const DefaultPort As Integer = 1000
    ''' <summary>
    ''' Set as a side effect of zBAL_ConfirmarRuta to the last candidate folder tried. The DLL check
    ''' and MetrologiaChecksumCalculado build their paths from it, so they rely on that call having
    ''' run first.
    ''' </summary>
    Private mPathBal As String = ""
    Private Const mBalExe As String = "BAL.EXE"
    Private Const mDllBdp As String = "DLLBDP.DLL"
    Private mHayQueEjecutarBal As Boolean
    ''' <summary>
    ''' Stays False until a command 069 reply carries "1" at index 8. While it is False, tare
    ''' commands and weighings with a non-zero tare are refused before anything is sent.
    ''' </summary>
    Private mAdmiteTara As Boolean
	''' <summary>
	''' Used only when bPuertoRS is True. Its line settings are applied in
	''' zEpelsa_PuertoComConectar.
	''' </summary>
	Private WithEvents ComuRS As New SerialPort
	Private mPortRS As String = "COM1"
	''' <summary>
	''' Both defaults are replaced by a PuertoEnlace value of the form "COMn:speed".
	''' </summary>
	Private mBaudRS As Integer = 38400
	Private bPuertoRS As Boolean = False
	''' <summary>
	''' Seconds. It bounds the wait for the first serial byte, sets the TCP read and write timeouts
	''' (multiplied by 1000 into milliseconds) and sets the wait before the second TCP connect
	''' attempt.
	''' </summary>
	Private mTimeOut As Integer = 10

	'Constantes
	Private Const CmdFinalizar As String = "EPLCMD099"
	''' <summary>
	''' Each code is sent as the code, then its fixed-width fields, then CRLF.
	''' </summary>
	Private Const CmdPesoCero As String = "EPLCMD008"
	Private Const CmdDestarar As String = "EPLCMD005"
	Private Const CmdTaraNumerica As String = "EPLCMD004"
	Private Const CmdTaraPesada As String = "EPLCMD002"
	Private Const CmdFijarTara As String = "EPLCMD003"
	Private Const CmdPesarAcumular As String = "EPLCMD019"
	Private Const CmdUnitarioAcumular As String = "EPLCMD021"
	Private Const CmdMensajeDisplay As String = "EPLCMD017"
	Private Const CmdBorrarDisplay As String = "EPLCMD018"
	Private Const CmdOcultarDisplay As String = "EPLCMD050"
	Private Const CmdMostrarDisplay As String = "EPLCMD051"
	Private Const CmdAbrirCajon As String = "EPLCMD009"
	Private Const CmdConfigBalExterna As String = "EPLCMD069"

	''' <summary>
	''' Character widths of the two display lines. zEpelsa_MensajeDisplay cuts or pads each line to
	''' exactly these lengths.
	''' </summary>
	Private mAnchoDisplay As Integer = 18
	Private mAnchoDisplay2 As Integer = 16

    Public Sub New(ByVal ConfigHomologada As HAL_BalanzaHomologadaConfig)

        ' For any other model the constructor returns with the scale inactive and
        ' mErrorInicializacion untouched.
        If ConfigHomologada Is Nothing Then Exit Sub
        If Not (ConfigHomologada.TipoBalanza = HAL_BalanzaHomologadaConfig.Modelo.EpelsaBalanzaPC _
        OrElse ConfigHomologada.TipoBalanza = HAL_BalanzaHomologadaConfig.Modelo.EpelsaExterna) Then Exit Sub

        mErrorInicializacion = ""

        zBAL_LeerConfiguracionConexion(ConfigHomologada)

        ' Empty when none of the three candidate folders holds the executable. That is an error
        ' only when the program has to be launched locally.
        Dim PathBal As String = zBAL_ConfirmarRuta()

        If PathBal = "" AndAlso mHayQueEjecutarBal Then
            mErrorInicializacion = String.Format("File {0} not found. Please contact EPELSA.", mBalExe)
            Exit Sub
        End If

        ' The DLL presence and checksum test runs only when the version check passes. An old or
        ' unreadable version shows a message but lets setup go on without that test.
        If zMetrologiaVersionBal69(PathBal) Then

            ' On failure mErrorInicializacion is already set, so the program is never launched.
            If zMetrologiaComprobacionesDLL() = False Then
                Exit Sub
            End If

        End If

        ' Does nothing unless mHayQueEjecutarBal is set. A failed start writes
        ' mErrorInicializacion, which skips the block below.
        zBAL_Ejecutar(PathBal)

        If mErrorInicializacion = "" Then

            Try
                ' The ByRef argument carries the connection error text straight into
                ' mErrorInicializacion.
                If zEpelsa_Conectar(mErrorInicializacion) = False Then
                    Exit Sub
                End If
                mBalanzaActiva = True

                ' Shared fields, so other code can reach this instance as the active PC scale.
                HAL_Balanza.mSoyBalanzaPC = True
                HAL_Balanza.mTipoBalanzaPC = HAL_Balanza.TipoBalanzaPC.Epelsa
                HAL_Balanza.mObjetoBalanzaPC = Me

            Catch ex As Exception

            End Try

            ' Also reached when the Try swallowed an exception after connecting. Command 069 has
            ' to follow the connection because its reply is the only place mAdmiteTara is set.
            AvisoPeso1kg = ConfigHomologada.AvisoPeso1kg
            DisplayAsociado = New HAL_Display_EpelsaHomologada(Me)

            'Configuramos la balanza con el comando 069
            zEpelsa_Comando069(ConfigHomologada.TipoBalanza, ConfigHomologada.BalExternaPuertoCOM_Numero, ConfigHomologada.BalExternaPuertoCOM_Velocidad,
             ConfigHomologada.BalExternaPesoMaxRango1, ConfigHomologada.BalExternaPesoMaxRango2, ConfigHomologada.BalExternaPesoMin,
             ConfigHomologada.BalExternaEscalonRango1, ConfigHomologada.BalExternaEscalonRango2, ConfigHomologada.BalExternaTara)
        End If

    End Sub

	Private Sub zBAL_LeerConfiguracionConexion(ByVal ConfigHomologada As HAL_BalanzaHomologadaConfig)

		Dim StrPuertoEnlace As String = ConfigHomologada.PuertoEnlace
		' For example, "COM3:9600" gives port COM3 at 9600 baud in serial mode. "COM3" alone keeps
		' the default speed of 38400.
		If StrPuertoEnlace.ToUpper.StartsWith("COM") Then

			'El puerto enlace corresponde al puerto serie PC -> BAL
			Dim TrozosEnlace As String() = StrPuertoEnlace.Split(":"c)
			mPortRS = TrozosEnlace.First
			If TrozosEnlace.Length > 1 Then Integer.TryParse(TrozosEnlace(1), mBaudRS)
			bPuertoRS = True

			HacerLog = True

		ElseIf Integer.TryParse(StrPuertoEnlace, mPort) Then

			'El puerto es un puerto TCP/IP de BAL
			If mPort < 0 OrElse mPort > 65536 Then mPort = DefaultPort

		ElseIf StrPuertoEnlace.Trim <> "" Then

			'El texto contiene una IP remota
			mServer = StrPuertoEnlace
			' The failed Integer.TryParse in the branch above has already set mPort to 0. That is
			' why this branch and the next one restore DefaultPort.
			mPort = DefaultPort
			HacerLog = True

		Else
			'Coge todos los defaults, que apuntan al BAL en
			'la misma máquina por el puerto 1000

			'No hay que lanzar ningún cartelito de error aquí. El
			'Log del display ya le sirve para mosquearse
			mPort = DefaultPort
		End If

        mHayQueEjecutarBal = Not bPuertoRS _
         AndAlso (mServer = "localhost" OrElse mServer = "127.0.0.1")

    End Sub

	Private Function zBAL_ConfirmarRuta() As String

		'Conrfimar el path del ejecutable:

		'Por defecto está en c:\Archivos de Programa\BALANZABPTC. Seguro que estará ahí ?

		mPathBal = "C:\Archivos de Programa\BALANZABPTC"
		' Candidates are tried in order: the fixed C: path, the same folder on the current root
		' drive, then the system ProgramFiles folder.
		Dim PathBal As String = mPathBal & System.IO.Path.DirectorySeparatorChar & mBalExe

		If My.Computer.FileSystem.FileExists(PathBal) Then

			Return PathBal

		Else

			'Alguna vez el directorio "Archivos de programa" habrá cambiado de letra. Lo adivinamos
			'a través de la ruta de salida normal, la del sistema:

			Dim LetraDirectorio As String = Path.GetFullPath("\")
			mPathBal = LetraDirectorio & "Archivos de Programa\BALANZABPTC"
			PathBal = mPathBal & System.IO.Path.DirectorySeparatorChar & mBalExe
			If My.Computer.FileSystem.FileExists(PathBal) Then

				Return PathBal

			Else

				'Alguna vez a la sección "ProgramFiles" del registro le han llamado diferente
				'a "Archivos de programas" y por eso la han traducido. Pues búscamela por allí...

				mPathBal = My.Computer.FileSystem.SpecialDirectories.ProgramFiles _
				 & System.IO.Path.DirectorySeparatorChar & "BALANZABPTC"

				PathBal = mPathBal & System.IO.Path.DirectorySeparatorChar & mBalExe
				If My.Computer.FileSystem.FileExists(PathBal) Then

					Return PathBal

				Else
					' mPathBal keeps the ProgramFiles candidate here, and the later DLL checks use
					' that folder.
					Return ""

				End If
			End If
		End If

	End Function

	Private Sub zBAL_Ejecutar(ByVal RutaEjecutable As String)
		If mHayQueEjecutarBal Then

			'Ejecutar BAL.EXE
			Dim ProcessInfo As New ProcessStartInfo With {
			 .FileName = RutaEjecutable,
			 .WindowStyle = ProcessWindowStyle.Normal,
			 .UseShellExecute = True
			}

			Dim NuevoProceso As New Process With {.StartInfo = ProcessInfo}

			' Process.Start returns False when no new process resource is started. That is treated
			' as a launch failure.
			Dim CorrectoArranque As Boolean = NuevoProceso.Start()
			If Not CorrectoArranque Then
				mErrorInicializacion = "IT HAS NOT BEEN POSSIBLE TO EXECUTE THE COMMUNICATION APPLICATION WITH THE EPELSA SCALES."
			End If

		End If
	End Sub

	Private Function zBAL_DameProceso() As Process
		' Returns the first process named "BAL", or Nothing when none is running. MatarProcesoBAL
		' kills whichever one is returned.
		Dim Procesos As Process() = Process.GetProcessesByName("BAL")
		For Each Proceso As Process In Procesos
			Return Proceso
		Next
		Return Nothing
	End Function

    Protected Overrides Sub LiberarRecursos()

        'Liberar recursos
        If (bPuertoRS OrElse (Not Stream Is Nothing AndAlso Not ClienteTCP Is Nothing)) Then
            zEpelsa_Finalizar()
            zEpelsa_Desconectar()
        End If

    End Sub

    Public Overrides Sub OcultarDisplay()

        Log("OcultarDisplay", False)

        ' The reply is read so it does not linger on the link, but it is not checked.
        Dim Cmd As String = CmdOcultarDisplay & vbCrLf
        zEpelsa_EnviarRecibir(Cmd)

    End Sub

	Public Overrides Sub MostrarDisplay()
		Log("MostrarDisplay", False)
		Dim Cmd As String = CmdMostrarDisplay & vbCrLf
		zEpelsa_EnviarRecibir(Cmd)
	End Sub

    Public Overrides Function BalanzaPC_InicializarDisplayBalanza() As Boolean

        ' Always reports success, whatever the clear command's reply says.
        zEpelsa_BorrarDisplay()
        Return True

    End Function

    Public Overrides Sub BalanzaPC_TararDesdePlato()

        ' The tare read back from the plate is thrown away, and any refusal is shown by
        ' zEpelsa_TararDesdePlato itself.
        Dim Tara As Decimal
        zEpelsa_TararDesdePlato(Tara)

    End Sub

	Public Overrides Sub BalanzaPC_TaraNumerica(ByRef Tara As Decimal)
		zEpelsa_Tarar(Tara)
	End Sub

	Public Overrides Sub BalanzaPC_FijarTara()
		zEpelsa_FijarTara()
	End Sub

	Public Overrides Sub BalanzaPC_BorrarTara()
		zEpelsa_Destarar()
	End Sub

	Public Overrides Sub BalanzaPC_PesoCero()
		zEpelsa_PesoCero()
	End Sub

    Protected Overrides Function BalanzaPC_Pesar(ByVal NumEmpleado As Decimal, _
    ByVal Descripcion As String, ByVal Precio As Decimal, _
     ByRef Peso As Decimal, _
     ByRef Tara As Decimal, ByRef TaraPrefijada As Boolean, _
     ByRef Importe As Decimal) As Boolean

        Dim NumTransac As Integer
        Dim Pesado As Boolean = zEpelsa_Pesar(Descripcion, Precio, Peso, Tara, TaraPrefijada, Importe, NumTransac)
        ' A reply that does not parse leaves NumTransac at 0, so the identifier becomes "0".
        mIdentificadorPesaje = NumTransac.ToString

        Return Pesado

    End Function

    Protected Overrides Function BalanzaPC_Unitario(ByVal NumEmpleado As Decimal, ByVal DescripcionPlu As String, ByVal PrecioPlu As Decimal, ByVal UnidadesPlu As Integer, ByRef Unidades As Decimal, ByRef Importe As Decimal) As Boolean

        Dim NumTransac As Integer
        ' UnidadesPlu is passed on by reference. On a full-length reply it is overwritten with the
        ' unit count parsed from the reply, so Unidades reports that count rather than the
        ' requested one.
        Dim Ok As Boolean = zEpelsa_Unitario(DescripcionPlu, PrecioPlu, UnidadesPlu, Importe, NumTransac)
        Unidades = UnidadesPlu
        mIdentificadorPesaje = NumTransac.ToString
        Return Ok

    End Function

    Public Overrides Sub BalanzaPC_Desbloquear(ByVal InicializarDisplay As Boolean)
        ' Fixed two-second pause before the display may be cleared again.
        Threading.Thread.Sleep(2000)
        If InicializarDisplay Then BalanzaPC_InicializarDisplayBalanza()
    End Sub

    Public Overrides Function BalanzaPC_DameCajonAsociado(ByVal drImpresora As DataRow) As HAL_CajonBase
        ' The drawer object opens the drawer through this scale's AbrirCajon.
        Return New HAL_CajonEpelsaHomologada(drImpresora, Me)
    End Function

    Public Sub MensajeDisplay(ByVal Linea1 As String, ByVal Linea2 As String)
        zEpelsa_MensajeDisplay(Linea1, Linea2)
    End Sub

	Public Sub AbrirCajon()

		Dim Cmd As String = CmdAbrirCajon & vbCrLf
		zEpelsa_EnviarRecibir(Cmd)

	End Sub

    Private Function zEpelsa_Conectar(ByRef CadError As String) As Boolean
        ' The link type, fixed in the constructor by bPuertoRS, decides which transport is used.
        If bPuertoRS Then
            Return zEpelsa_PuertoComConectar(CadError)
        Else
            Return zEpelsa_PuertoTcpConectar(CadError)
        End If
    End Function

	Private Sub zEpelsa_Desconectar()
		If bPuertoRS Then
			zEpelsa_PuertoComDesconectar()
		Else
			zEpelsa_PuertoTcpDesconectar()
		End If
	End Sub

	Private Sub zEpelsa_Finalizar()

		Dim Cmd As String = CmdFinalizar & vbCrLf
		zEpelsa_Enviar(Cmd)

	End Sub

    Private Function zEpelsa_PesoCero() As Boolean

        Dim Cmd1 As String = CmdPesoCero & vbCrLf
        Dim Res1 As String = zEpelsa_EnviarRecibir(Cmd1)
        Dim Tara As Decimal, CodError As Integer
        If Not zEpelsa_AnalizarRespuestaGenerica(Res1, Tara, CodError) Then
            ' The shown message joins translated text, the numeric code and its description from
            ' zEpelsa_MensajeError. An empty reply gives code 0 and the default description.
            LanzarMensaje(Traducs.Traducs.Traduc(3847) & vbCrLf & vbCrLf & CodError & " " & zEpelsa_MensajeError(CodError), False)
            Return False
        Else
            Return True
        End If
    End Function

    Private Function zEpelsa_Destarar() As Boolean

        Dim Cmd As String = CmdDestarar & vbCrLf
        Dim Resp As String = zEpelsa_EnviarRecibir(Cmd)
        Dim Tara As Decimal, CodError As Integer
        If Not zEpelsa_AnalizarRespuestaGenerica(Resp, Tara, CodError) Then
            LanzarMensaje(Traducs.Traducs.Traduc(3852) & vbCrLf & vbCrLf & CodError & " " & zEpelsa_MensajeError(CodError), False)
            Return False
        Else
            Return True
        End If

    End Function

	Private Function zEpelsa_Tarar(ByRef Tara As Decimal) As Boolean

		' Refused locally when command 069 did not enable tare, so the scale is never asked.
		If mAdmiteTara = False Then
			LanzarMensaje(Traducs.Traducs.Traduc(3856) & vbCrLf & vbCrLf & Traducs.Traducs.Traduc(21406), False)
			Return False
		Else
			' The tare is multiplied by 1000, truncated and right-aligned in five characters. For
			' example, 0.125 becomes "  125". Only the five rightmost digits are kept, so 123456
			' is sent as "23456".
			Dim StrTara As String = "     " & Math.Truncate(Tara * 1000).ToString
			StrTara = StrTara.Substring(StrTara.Length - 5, 5).PadLeft(5)
			Dim Cmd As String = CmdTaraNumerica & StrTara & vbCrLf
			Dim Resp As String = zEpelsa_EnviarRecibir(Cmd)
			Dim CodError As Integer
			' Tara is ByRef, so on success it is overwritten with the tare field of the reply.
			If Not zEpelsa_AnalizarRespuestaGenerica(Resp, Tara, CodError) Then
				LanzarMensaje(Traducs.Traducs.Traduc(3856) & vbCrLf & vbCrLf & CodError & " " & zEpelsa_MensajeError(CodError), False)
				Return False
			Else
				Return True
			End If
		End If

	End Function

	Private Function zEpelsa_TararDesdePlato(ByRef Tara As Decimal) As Boolean

		If mAdmiteTara = False Then
			LanzarMensaje(Traducs.Traducs.Traduc(3856) & vbCrLf & vbCrLf & Traducs.Traducs.Traduc(21406), False)
			Return False
		Else
			Dim Cmd As String = CmdTaraPesada & vbCrLf
			Dim Resp As String = zEpelsa_EnviarRecibir(Cmd)
			Dim CodError As Integer
			' Whatever the plate reports goes back through Tara from characters 6 to 11 of the
			' reply.
			If Not zEpelsa_AnalizarRespuestaGenerica(Resp, Tara, CodError) Then
				LanzarMensaje(Traducs.Traducs.Traduc(3856) & vbCrLf & vbCrLf & CodError & " " & zEpelsa_MensajeError(CodError), False)
				Return False
			Else
				Return True
			End If
		End If
	End Function

	Private Function zEpelsa_FijarTara() As Boolean

        ' Uses a different message text from the other tare refusals, but the same mAdmiteTara
        ' rule.
        If Not mAdmiteTara Then
            LanzarMensaje(Traducs.Traducs.Traduc(21405) & vbCrLf & vbCrLf & Traducs.Traducs.Traduc(21406), False)
            Return False

        Else
            Dim Cmd As String = CmdFijarTara & vbCrLf
            Dim Resp As String = zEpelsa_EnviarRecibir(Cmd)
            Dim Tara As Decimal, CodError As Integer
            If Not zEpelsa_AnalizarRespuestaGenerica(Resp, Tara, CodError) Then
                LanzarMensaje(Traducs.Traducs.Traduc(21405) & vbCrLf & vbCrLf & CodError & " " & zEpelsa_MensajeError(CodError), False)
                Return False
            Else
                Return True
            End If

        End If

    End Function

	Private Function zEpelsa_Pesar(ByVal Descripcion As String, ByVal Precio As Decimal, _
     ByRef Peso As Decimal, _
     ByRef Tara As Decimal, ByRef TaraPrefijada As Boolean, _
     ByRef Importe As Decimal, _
     ByRef NumTransaccion As Integer) As Boolean

        ' Weighing with no tare is allowed even when tare is disabled.
        If Tara > 0 AndAlso Not mAdmiteTara Then
            LanzarMensaje(Traducs.Traducs.Traduc(3866) & vbCrLf & vbCrLf & Traducs.Traducs.Traduc(21406), False)
            Return False
        End If

        Dim Cmd1 As String = CmdPesarAcumular

        ' The price is multiplied by 100 and truncated into six characters. For example, 12.5
        ' becomes "  1250". The command is the nine-character code, 6 price, 16 description, 5
        ' tare and 1 prefix character: 37 characters before CRLF.
        Dim StrPrecio As String = "      " & Math.Truncate(Precio * 100).ToString
        StrPrecio = StrPrecio.Substring(StrPrecio.Length - 6, 6).PadLeft(6)

        Dim StrDescripcion As String = Descripcion.Substring(0, Math.Min(Descripcion.Length, 16)).PadRight(16)

        Dim StrTara As String = "     " & Math.Truncate(Tara * 1000).ToString
        StrTara = StrTara.Substring(StrTara.Length - 5, 5).PadLeft(5)

        ' The preset-tare flag is always sent as "0".
        Dim StrPrefijarTara As String = "0"

        Dim Cmd As String = Cmd1 & StrPrecio & StrDescripcion & StrTara & StrPrefijarTara & vbCrLf
        Dim Resp As String = zEpelsa_EnviarRecibir(Cmd)
        Dim CodError As Integer

        ' Peso, Tara, TaraPrefijada, Importe and NumTransaccion all come back through the ByRef
        ' arguments. The Nothing argument only stands in for the unit count.
        If Not zEpelsa_AnalizarRespuestaTransaccion(Resp, Peso, Nothing, Tara, TaraPrefijada, Importe, NumTransaccion, CodError) Then
            LanzarMensaje(Traducs.Traducs.Traduc(3866) & vbCrLf & vbCrLf & CodError & " " & zEpelsa_MensajeError(CodError), False)
            Return False
        Else
            Return True
        End If

    End Function

    Private Function zEpelsa_Unitario(ByVal Descripcion As String, ByVal Precio As Decimal, ByRef Unidades As Integer, ByRef Importe As Decimal, ByRef NumTransaccion As Integer) As Boolean

        Dim Cmd1 As String = CmdUnitarioAcumular

        ' The unit count takes two characters, so 3 becomes " 3" and 125 becomes "25".
        Dim StrUnidades As String = "  " & Unidades.ToString
        StrUnidades = StrUnidades.Substring(StrUnidades.Length - 2, 2).PadLeft(2)

        Dim StrPrecio As String = "      " & Math.Truncate(Precio * 100).ToString
        StrPrecio = StrPrecio.Substring(StrPrecio.Length - 6, 6).PadLeft(6)

        Dim StrDescripcion As String = Descripcion.Substring(0, Math.Min(Descripcion.Length, 16)).PadRight(16)

        Dim Cmd As String = Cmd1 & StrUnidades & StrPrecio & StrDescripcion & vbCrLf
        Dim Resp As String = zEpelsa_EnviarRecibir(Cmd)
        Dim CodError As Integer

        ' The literals for weight, tare and the preset flag let the transaction parser run without
        ' touching any caller variable.
        If Not zEpelsa_AnalizarRespuestaTransaccion(Resp, Nothing, Unidades, Nothing, False, Importe, NumTransaccion, CodError) Then
            LanzarMensaje(Traducs.Traducs.Traduc(3866) & vbCrLf & vbCrLf & CodError & " " & zEpelsa_MensajeError(CodError), False)
            Return False
        Else
            Return True
        End If

    End Function

	Private Sub zEpelsa_MensajeDisplay(ByVal Linea1 As String, ByVal Linea2 As String)

		' Text longer than mAnchoDisplay or mAnchoDisplay2 is cut and shorter text is padded, so
		' the command always has 18 plus 16 characters after the code.
		Dim StrLinea1 As String = Linea1.Substring(0, Math.Min(Linea1.Length, mAnchoDisplay)).PadRight(mAnchoDisplay)
		Dim StrLinea2 As String = Linea2.Substring(0, Math.Min(Linea2.Length, mAnchoDisplay2)).PadRight(mAnchoDisplay2)
		Dim Cmd As String = CmdMensajeDisplay & StrLinea1 & StrLinea2 & vbCrLf
		Dim Resp As String = zEpelsa_EnviarRecibir(Cmd)
		Dim CodError As Integer
		' The reply is parsed only for its logging and lost-connection handling. The result and
		' error code are ignored.
		zEpelsa_AnalizarRespuestaGenerica(Resp, Nothing, CodError)

	End Sub

	Private Sub zEpelsa_BorrarDisplay()

		Dim Cmd As String = CmdBorrarDisplay & vbCrLf
		Dim Resp As String = zEpelsa_EnviarRecibir(Cmd)
		Dim CodError As Integer
		zEpelsa_AnalizarRespuestaGenerica(Resp, Nothing, CodError)

	End Sub

	Private Sub zEpelsa_Comando069(ByVal TipoBalanza As HAL_BalanzaHomologadaConfig.Modelo, ByVal PuertoCom As Integer, _
	 ByVal VelocidadCom As Integer, _
	 ByVal PesoMaxRango1 As Integer, ByVal PesoMaxRango2 As Integer, ByVal PesoMin As Integer, _
	 ByVal EscalonRango1 As Integer, ByVal EscalonRango2 As Integer, ByVal TaraMax As Integer)

        Dim Cmd1 As String = CmdConfigBalExterna

		Dim StrPuertoComunicacion As String
		' An external scale is named "COMnn". Otherwise the name is "PCSnn", with port 0 replaced
		' by 2, so 0 gives "PCS02".
		If TipoBalanza = HAL_BalanzaHomologadaConfig.Modelo.EpelsaExterna Then
			StrPuertoComunicacion = "COM" & PuertoCom.ToString("00")
		Else
			If PuertoCom = 0 Then PuertoCom = 2
			StrPuertoComunicacion = "PCS" & PuertoCom.ToString("00")
		End If

		' Each value is zero-padded to a fixed width. With the code and a five-character port
		' name, the command is 44 characters before CRLF.
		Dim StrVelocidadTransmision As String = VelocidadCom.ToString("000000")
		Dim StrPesoMaxRango1 As String = PesoMaxRango1.ToString("00000")
		Dim StrPesoMaxRango2 As String = PesoMaxRango2.ToString("00000")
		Dim StrPesoMinimo As String = PesoMin.ToString("000")
		Dim StrEscalonRango1 As String = EscalonRango1.ToString("000")
		Dim StrEscalonRango2 As String = EscalonRango2.ToString("000")
		Dim StrTaraMax As String = TaraMax.ToString("00000")

		'Si el máximo del rango 2 es inferior al mínimo del 1 lo cambiamos (así funciona en el DO)
		If PesoMaxRango2 < PesoMaxRango1 Then StrPesoMaxRango2 = StrPesoMaxRango1

		'Si la resolución del rango 2 es inferior al del rango 1 la cambiamos (así funciona en el DO)
		If EscalonRango2 < EscalonRango1 Then StrEscalonRango2 = StrEscalonRango1

		Dim Cmd As String = Cmd1 & StrPuertoComunicacion & _
		 StrVelocidadTransmision & StrPesoMaxRango1 & _
		 StrPesoMaxRango2 & StrPesoMinimo & _
		 StrEscalonRango1 & StrEscalonRango2 & StrTaraMax & vbCrLf

		Dim Resp As String = zEpelsa_EnviarRecibir(Cmd)
		' mAdmiteTara is written by reference from the reply here. On failure the error becomes
		' mErrorInicializacion even though the link is already up and the scale is marked active.
		If Not zEpelsa_AnalizarRespuesta69(Resp, mAdmiteTara) Then
			mErrorInicializacion = String.Format(Traducs.Traducs.Traduc(21407), StrPuertoComunicacion)
			LanzarMensaje(mErrorInicializacion, False)
		End If

	End Sub

    Private Function zEpelsa_EnviarRecibir(ByVal Cadena As String) As String

        ' Every command except the final finish command goes through here, so each send is paired
        ' with one read on the same transport.
        If bPuertoRS Then
            zEpelsa_PuertoComEnviar(Cadena)
            Return zEpelsa_PuertoComRecibir()

        Else
            zEpelsa_PuertoTcpEnviar(Cadena)
            Return zEpelsa_PuertoTcpRecibir()

        End If

    End Function

    Private Sub zEpelsa_Enviar(ByVal Cadena As String)

        If bPuertoRS Then
            zEpelsa_PuertoComEnviar(Cadena)

        Else
            zEpelsa_PuertoTcpEnviar(Cadena)

        End If

    End Sub

	Private Function zEpelsa_PuertoComConectar(ByRef CadError As String) As Boolean

		Try
			' Setting an invalid name or speed throws here, before any open is attempted.
			ComuRS.PortName = mPortRS
			ComuRS.BaudRate = mBaudRS
			ComuRS.DataBits = 8
			ComuRS.Parity = Parity.None
			ComuRS.StopBits = StopBits.One
			ComuRS.Handshake = Handshake.None
		Catch ex As Exception
			CadError = Traducs.Traducs.Traduc(19372)
			Return False
		End Try

		' A port that is already open is reused with the new settings rather than reopened.
		If Not ComuRS.IsOpen Then

			Try
				ComuRS.Open()
			Catch ex As System.IO.IOException
				CadError = Traducs.Traducs.Traduc(19373) & vbCrLf & ex.Message
				Return False

			Catch ex As UnauthorizedAccessException
				CadError = Traducs.Traducs.Traduc(19374) & vbCrLf & ex.Message
				Return False

			Catch ex As Exception
				CadError = Traducs.Traducs.Traduc(19375) & vbCrLf & ex.Message
				Return False

			End Try
		End If

		Return True

	End Function

	Private Sub zEpelsa_PuertoComDesconectar()

		If ComuRS.IsOpen Then
			' Unread input is dropped before the port closes.
			ComuRS.DiscardInBuffer()
			ComuRS.Close()
		End If

	End Sub

	Private Sub zEpelsa_PuertoComEnviar(ByVal Cadena As String)

		' With a closed port nothing is written, and the following receive just times out and
		' returns "".
		If ComuRS.IsOpen Then
			ComuRS.Write(Cadena)
		End If

	End Sub

	Private Function zEpelsa_PuertoComRecibir() As String

		'Repetir el SerialPort.DataReceived hasta que no falten datos
		Dim T As DateTime = DateTime.Now
        ' Waits up to mTimeOut seconds for the first byte and returns "" if none arrives.
        Do While ComuRS.BytesToRead = 0
            If DateDiff(DateInterval.Second, T, DateTime.Now) > mTimeOut Then Return ""
        Loop

		T = DateTime.Now
        ' After the first byte it waits a fixed two seconds so the rest of the reply can arrive.
        ' Every serial exchange that gets an answer therefore takes at least two seconds.
        Do While DateDiff(DateInterval.Second, T, DateTime.Now) < 2
        Loop

		Return ComuRS.ReadExisting

	End Function

    Private Function zEpelsa_PuertoTcpConectar(ByRef CadError As String) As Boolean

        ' T marks the start of the first attempt, so the wait before the retry is measured from
        ' that moment.
        Dim T As DateTime = DateTime.Now, Intento As Integer = 1

        CadError = ""
        Do
            Try
                ClienteTCP = New TcpClient(mServer, mPort)
                Stream = ClienteTCP.GetStream
                Stream.ReadTimeout = 1000 * mTimeOut
                Stream.WriteTimeout = 1000 * mTimeOut 'a veces el BAL no responde porque está recibiendo una lerrerada (por ruido)

            Catch ex As SocketException
                CadError = Traducs.Traducs.Traduc(19376) & vbCrLf & ex.Message
                ' Only a refused connection on the first attempt is retried, typically while a
                ' freshly launched program is not yet listening. Any other error, or a second
                ' refusal, fails at once.
                If ex.SocketErrorCode = SocketError.ConnectionRefused AndAlso Intento < 2 Then
                    CadError = ""
                    ' Waits until mTimeOut seconds have passed since the first attempt began.
                    Do While DateDiff(DateInterval.Second, T, DateTime.Now) <= mTimeOut
                    Loop
                Else
                    Return False
                End If

            Catch ex As Exception
                CadError = Traducs.Traducs.Traduc(19376) & vbCrLf & ex.Message
                Return False
            End Try
            ' At most two attempts are made. The loop ends as soon as a client is connected.
            Intento += 1
        Loop While (ClienteTCP Is Nothing OrElse Not ClienteTCP.Connected) AndAlso Intento <= 2

        ' Success means that no attempt left an error text behind.
        Return CadError = ""

    End Function

	Private Sub zEpelsa_PuertoTcpDesconectar()

		Try
			Stream.Close()
			ClienteTCP.Close()
		Catch ex As Exception
		End Try

	End Sub

	Private Sub zEpelsa_PuertoTcpEnviar(ByVal Cadena As String)

		Try
			' The log line drops the last two characters, which are the CRLF.
			Log("-> " & Cadena.Substring(0, Cadena.Length - 2), False)
			Dim Buffer(256) As Byte
			' Encoding.ASCII turns any non-ASCII character, such as an accented letter in a
			' description, into "?".
			Buffer = System.Text.Encoding.ASCII.GetBytes(Cadena)
			Stream.Write(Buffer, 0, Buffer.Length)
			Stream.Flush()
		Catch ex As Exception
			Log("Excepción al enviar: " & ex.Message, True)
			Log("    Enviando " & Cadena.Substring(0, Cadena.Length - 2), True)
		End Try

	End Sub

	Private Function zEpelsa_PuertoTcpRecibir() As String

		Try
			Dim Buffer(255) As Byte
			' Reads are repeated until the reply ends in CRLF or the connection returns no data.
			Dim BytesRecibidos As Integer = Stream.Read(Buffer, 0, Buffer.Length)
			Dim Frase As String = System.Text.Encoding.ASCII.GetString(Buffer, 0, BytesRecibidos)
			' Stream.Read returns 0 when the peer closes, which ends the loop with whatever text
			' has arrived.
			Do While BytesRecibidos > 0 AndAlso Not Frase.EndsWith(vbCrLf)
				BytesRecibidos = Stream.Read(Buffer, 0, Buffer.Length)
				Frase &= System.Text.Encoding.ASCII.GetString(Buffer, 0, BytesRecibidos)
			Loop
			Log("<- " & Frase.Substring(0, Frase.Length - 2), False)
			Return Frase

		Catch ex As Exception
			Log("Excepción al recibir: " & ex.Message, True)
			'Se ha perdido la conexión con BAL por alguna razón que nos importa un pimiento
			'y vamos a reconectar:

			If Not ClienteTCP.Connected Then
				' Reconnection happens only when the socket reports it is no longer connected. The
				' command that failed is not sent again.
				Dim CadError As String = ""
				Log("Conexión con BAL perdida. Intentando reconectar...", True)
				zEpelsa_PuertoTcpDesconectar()
				If Not zEpelsa_Conectar(CadError) Then
					Log("No ha sido posible vovler a conectar: " & CadError, True)
					' This reply ends in KO666, so every parser treats it as a lost connection and
					' kills the program.
					Return "CMDXXXKO666"
				End If
			End If
			' An empty reply parses as a failure with code 0.
			Return ""
		End Try

	End Function

	Private Function zEpelsa_AnalizarRespuestaTransaccion(ByVal Cadena As String, _
	 ByRef Peso As Decimal, _
	 ByRef Unidades As Integer, _
	 ByRef Tara As Decimal, ByRef TaraPrefijada As Boolean, _
	 ByRef Importe As Decimal, _
	 ByRef NumTransac As Integer, ByRef CodErr As Integer) As Boolean

		'Análizar la respuesta después de una transacción de pesaje o cobro unitario

		If Cadena.EndsWith(vbCrLf) Then
			' CRLF is removed so the suffix tests and field positions count from the reply text
			' alone.
			Cadena = Cadena.Substring(0, Cadena.Length - 2)
		End If

		' Code 55 is set and only logged. Unlike 666, it does not kill the program.
		If Cadena.ToUpper.EndsWith("KO055") Then
			CodErr = 55
			Log("CÓDIGO ERROR 55 - BAL MINIMIZADO", False)
			Return False

		ElseIf Cadena.ToUpper.EndsWith("KO666") Then
			CodErr = 666
			Log("CÓDIGO ERROR 666 - SE HA PERDIDO LA CONEXIÓN CON BAL", True)
			MatarProcesoBAL()
			Return False

		ElseIf Cadena.Length < 70 AndAlso Cadena.Length >= 5 AndAlso Cadena.Substring(Cadena.Length - 5, 2) <> "OK" AndAlso Cadena.Substring(Cadena.Length - 5, 2) <> "KO" Then
			' For example, a 40-character reply whose characters at indexes 35 and 36 are neither
			' OK nor KO is treated as cut off and gets code 667.
			CodErr = 667
			Log("CÓDIGO ERROR 667 - RESPUESTA TRUNCADA: " & Cadena, True)
			Return False
		ElseIf Cadena.Length < 70 Then
			Return zEpelsa_AnalizarRespuestaGenerica(Cadena, Tara, CodErr)
		Else
            Dim StrPeso As String = "", StrUnidades As String = "", StrImporte As String = "", StrNumTransac As String = "", StrTara As String = "", StrTaraPrefijada As String = "", StrResultado As String = "", StrCodErr As String = ""

            ' A reply of 70 characters or more is read at fixed positions. The length checks all
            ' pass here because this branch requires at least 70 characters.
            If Cadena.Length >= 13 Then StrPeso = Cadena.Substring(6, 7)

			If Cadena.Length >= 15 Then StrUnidades = Cadena.Substring(13, 2)

			If Cadena.Length >= 32 Then StrImporte = Cadena.Substring(23, 9)

			If Cadena.Length >= 37 Then StrNumTransac = Cadena.Substring(32, 5)

			If Cadena.Length >= 43 Then StrTara = Cadena.Substring(37, 6)

			If Cadena.Length >= 61 Then StrTaraPrefijada = Cadena.Substring(60, 1)

			If Cadena.Length >= 67 Then StrResultado = Cadena.Substring(65, 2)

			If Cadena.Length >= 70 Then StrCodErr = Cadena.Substring(67, 3)

			' Decimal.TryParse uses the current culture's number format, and any field that does
			' not parse becomes 0.
			Decimal.TryParse(StrPeso, Peso)
			' A negative weight or unit count is replaced by 1.
			If Peso < 0 Then Peso = 1

			Int32.TryParse(StrUnidades, Unidades)
			If Unidades < 0 Then Unidades = 1

			Decimal.TryParse(StrImporte, Importe)
			Int32.TryParse(StrNumTransac, NumTransac)
			Decimal.TryParse(StrTara, Tara)
			Int32.TryParse(StrCodErr, CodErr)

			' Only the character "1" at index 60 marks the tare as preset.
			If StrTaraPrefijada = "1" Then
				TaraPrefijada = True
			Else
				TaraPrefijada = False
			End If

			If StrResultado.ToUpper <> "OK" Then
				Log("CÓDIGO ERROR {0}", CodErr)
			End If

			' Success depends only on the result field at indexes 65 and 66. The parsed error code
			' is still returned through CodErr.
			Return StrResultado.ToUpper = "OK"

		End If

	End Function

	Private Function zEpelsa_AnalizarRespuestaGenerica(ByVal Cadena As String, ByRef Tara As Decimal, ByRef CodErr As Integer) As Boolean

		'Análizar la respuesta después de un comando cualquiera

		If Cadena.EndsWith(vbCrLf) Then
			Cadena = Cadena.Substring(0, Cadena.Length - 2)
		End If

		' The same 55 and 666 suffix handling as the transaction parser, checked before any field
		' is read.
		If Cadena.ToUpper.EndsWith("KO055") Then
			CodErr = 55
			Log("CÓDIGO ERROR 55 - BAL MINIMIZADO", False)

            Return False

        ElseIf Cadena.ToUpper.EndsWith("KO666") Then

            CodErr = 666
            Log("ERROR 666 - SE HA PERDIDO LA CONEXIÓN CON BAL", True)
            MatarProcesoBAL()
            Return False

        Else
            Dim StrTara As String = "", StrResult As String = "", StrCodErr As String = ""

            ' Generic layout: tare at indexes 6 to 11, result at 34 and 35, and a three-digit code
            ' at 36 to 38.
            If Cadena.Length >= 12 Then StrTara = Cadena.Substring(6, 6)

            If Cadena.Length >= 36 Then StrResult = Cadena.Substring(34, 2)

            If Cadena.Length >= 39 Then StrCodErr = Cadena.Substring(36, 3)

            ' A tare field that does not parse writes 0 into the caller's Tara.
            Decimal.TryParse(StrTara, Tara)
            Int32.TryParse(StrCodErr, CodErr)

            If StrResult.ToUpper <> "OK" Then Log("CÓDIGO ERROR {0}", StrCodErr)

            ' A reply too short to hold the code field leaves CodErr at 0, because TryParse sets 0
            ' on failure. Such a reply returns True only with an OK.
            Return StrResult.ToUpper = "OK" OrElse (StrCodErr <> "" AndAlso CodErr = 0)

        End If

    End Function

    Private Function zEpelsa_AnalizarRespuesta69(ByVal Cadena As String, ByRef AdmiteTara As Boolean) As Boolean

        'Análizar la respuesta después de un comando 69

        If Cadena.EndsWith(vbCrLf) Then Cadena = Cadena.Substring(0, Cadena.Length - 2)

        ' The setup reply has no code 55 handling. Only KO666 is checked before the fields are
        ' read.
        If Cadena.ToUpper.EndsWith("KO666") Then
            Log("ERROR 666 - SE HA PERDIDO LA CONEXIÓN CON BAL", True)
            MatarProcesoBAL()
            Return False

        Else
            Dim StrResult As String = "", StrAdmiteTara As String = ""

            ' The result sits at indexes 6 and 7 and the tare flag at index 8. For example, a
            ' reply with "OK" there and "1" after it returns True and enables tare.
            If Cadena.Length >= 8 Then StrResult = Cadena.Substring(6, 2)

            If Cadena.Length >= 9 Then StrAdmiteTara = Cadena.Substring(8, 1)

            ' Any reply too short to hold index 8 disables tare, even when it returns OK.
            AdmiteTara = StrAdmiteTara = "1"

            If StrResult.ToUpper <> "OK" Then Log("ERROR (respuesta a 69 no OK)", False)

            Return StrResult.ToUpper = "OK"

        End If

    End Function

	Private Sub MatarProcesoBAL()

		'Tratar de matar el posible proceso BAL.
		'Epelsa dice que es la manera más segura de solucionar el conflicto, pues
		'recuperar el BAL del mensaje KO666 a partir de comandos es bastante difícil y propenso a error.
		Try
			' Killing the program is the only recovery done here. Nothing in this class starts it
			' again after a kill.
			Dim Proceso As Process = zBAL_DameProceso()
			If Not Proceso Is Nothing Then
				Log("MATANDO BAL", True)
				Proceso.Kill()
			Else
				Log("NO SE HA ENCONTRADO NINGÚN PROCESO BAL", True)
			End If
		Catch ex As Exception
			Log("ERROR AL MATAR BAL " & ex.Message, True)
		End Try
	End Sub

	Private Function zEpelsa_MensajeError(ByVal Cod As Integer) As String

		' Maps a scale or local error code to translated text. Codes 10 and 14 share one text, and
		' 666 and 667 are the codes set by the reply parsers.
		Select Case Cod
			Case 1
				Return Traducs.Traducs.Traduc(19379)
			Case 2
				Return Traducs.Traducs.Traduc(19380)
			Case 3
				Return Traducs.Traducs.Traduc(19381)
			Case 4
				Return Traducs.Traducs.Traduc(19382)
			Case 5
				Return Traducs.Traducs.Traduc(19383)
			Case 6
				Return Traducs.Traducs.Traduc(19384)
			Case 7
				Return Traducs.Traducs.Traduc(19385)
			Case 8
				Return Traducs.Traducs.Traduc(19386)
			Case 10
				Return Traducs.Traducs.Traduc(19387)
			Case 13
				Return Traducs.Traducs.Traduc(19388)
			Case 14
				Return Traducs.Traducs.Traduc(19387)
			Case 15
				Return Traducs.Traducs.Traduc(19389)
			Case 18
				Return Traducs.Traducs.Traduc(19390)
			Case 19
                Return Traducs.Traducs.Traduc(17439) 'Peso no estable.
            Case 21
				Return Traducs.Traducs.Traduc(19391)
			Case 25
				Return Traducs.Traducs.Traduc(19392)
			Case 26
				Return Traducs.Traducs.Traduc(19393)
			Case 27
				Return Traducs.Traducs.Traduc(19394)
			Case 28
				Return Traducs.Traducs.Traduc(19395)
			Case 29
				Return Traducs.Traducs.Traduc(19396)
			Case 31
				Return Traducs.Traducs.Traduc(19397)
			Case 32
				Return Traducs.Traducs.Traduc(19398)
			Case 33
				Return Traducs.Traducs.Traduc(19399)
			Case 35
				Return Traducs.Traducs.Traduc(19400)
			Case 38
				Return Traducs.Traducs.Traduc(19401)
			Case 39
				Return Traducs.Traducs.Traduc(19402)
			Case 43
				Return Traducs.Traducs.Traduc(19403)
			Case 44
				Return Traducs.Traducs.Traduc(19404)
			Case 45
				Return Traducs.Traducs.Traduc(19405)
			Case 47
				Return Traducs.Traducs.Traduc(19406)
			Case 48
				Return Traducs.Traducs.Traduc(19407)
			Case 49
				Return Traducs.Traducs.Traduc(19408)
			Case 50
				Return Traducs.Traducs.Traduc(19409)
			Case 51
				Return Traducs.Traducs.Traduc(19410)
			Case 52
				Return Traducs.Traducs.Traduc(19411)
			Case 53
				Return Traducs.Traducs.Traduc(19412)
			Case 54
				Return Traducs.Traducs.Traduc(19413)
			Case 55
				Return Traducs.Traducs.Traduc(19414)
			Case 666
				Return Traducs.Traducs.Traduc(19415)
			Case 667
				Return Traducs.Traducs.Traduc(20510)
			Case Else
				' Any unlisted code, including the 0 left by an empty or short reply, gets this
				' generic text.
				Return Traducs.Traducs.Traduc(4986)
		End Select
	End Function

	Public Overrides Function MetrologiaEsActiva() As Boolean
		Return True
	End Function

	Public Overrides Function MetrologiaScaleType() As String
		Return "EPELSA OpenScale"
	End Function

	Public Overrides Function MetrologiaConection() As String
		Return "BDP/EPELSA Scale Module: version 1.0"
	End Function

	Public Overrides Function MetrologiaCertificate() As String
		Return mDllBdp
	End Function

	Public Overrides Function MetrologiaChecksumTeorico() As String
        ' Uppercase hex with no separators, the same form zMetrologiaCalcularChecksumDLL produces,
        ' so the plain string comparison can match.
        Return "D4F4C57263FFD2FE942D864E70C7D0D4"
    End Function

    Public Overrides Function MetrologiaChecksumCalculado() As String
        ' Hashes the file under mPathBal as it stands now, so the folder chosen in the constructor
        ' decides which file is checked.
        Return zMetrologiaCalcularChecksumDLL(mPathBal & System.IO.Path.DirectorySeparatorChar & mDllBdp)
    End Function

    Private Function zMetrologiaVersionBal69(ByVal RutaEjecutable As String) As Boolean

        'Comprueba la versión del BAL, pues ésta se modificó por razones metrológicas
        Const VersionMinima As Integer = 69

        Try
            Dim PBal As FileVersionInfo = FileVersionInfo.GetVersionInfo(RutaEjecutable)
            Dim Version1 As String = PBal.FileVersion
            ' FilePrivatePart is the fourth component of the file version, and only that component
            ' is compared with 69.
            Dim Version2 As Integer = PBal.FilePrivatePart
            Log("BAL version {0} (mínima requerida {1})", Version1, VersionMinima)

            'Puede ser que la versión del BAL sea NUEVA o  IGUAL o SUPERIOR a 69.
            If Version2 < VersionMinima Then

                ' Shows a notice and returns False. The constructor then skips the DLL check but
                ' still launches and connects.
                FormAvisoPerifericos.MostrarMensaje(String.Format("This system is running an old version of EPELSA OpenScale {0} {1}",
                 mBalExe,
                 FileVersionInfo.GetVersionInfo(RutaEjecutable).FileVersion))

                Return False

            End If

            Return True

        Catch ex As Exception
            Log("Error al obtener version del BAL: {0}", ex.Message)
            FormAvisoPerifericos.MostrarMensaje(String.Format("Could not get EPELSA OpenScale {0} version: {1}",
             mBalExe,
             ex.Message))

            Return False

        End Try

    End Function

    Private Function zMetrologiaComprobacionesDLL() As Boolean

        Dim RutaDll As String = mPathBal & System.IO.Path.DirectorySeparatorChar & mDllBdp
        Dim Ok As Boolean
        ' A missing module and a hash mismatch each leave their own message in
        ' mErrorInicializacion. The constructor then stops before launching.
        If Not My.Computer.FileSystem.FileExists(RutaDll) Then
            mErrorInicializacion = "BDP module for EPELSA OpenScale not found"
            Ok = False

        Else

            'Comprobamos el checksum de la DLL con la que nos hemos certificado
            If Not zMetrologiaCompararChecksumDLL(RutaDll) Then
                mErrorInicializacion = "BDP module for EPELSA OpenScale checksum error"
                Ok = False
            Else
                Ok = True
            End If


        End If

        Return Ok

    End Function

    Private Function zMetrologiaCompararChecksumDLL(ByVal RutaDll As String) As Boolean

        Dim MD5Real As String = zMetrologiaCalcularChecksumDLL(RutaDll)
        Log("DLL MD5 teor {0}", MetrologiaChecksumTeorico)
        Log("DLL MD5 real {0}", MD5Real)
        ' An ordinal, case-sensitive comparison. It works because both sides are uppercase hex.
        Return MD5Real = MetrologiaChecksumTeorico

    End Function

    Private Function zMetrologiaCalcularChecksumDLL(ByVal RutaDll As String) As String

        'Esto hace el "certUtil -hashfile ParcInf481.dll md5" de forma automatizada
        Using Hasher As MD5 = MD5.Create, Stream As FileStream = File.OpenRead(RutaDll)
            ' ComputeHash reads the whole file. BitConverter gives dash-separated hex, and with
            ' the dashes removed the result is a 32-character string.
            Return BitConverter.ToString(Hasher.ComputeHash(Stream)).Replace("-", String.Empty).ToUpper
        End Using

    End Function

End Class
