' Drives a weighing scale over either a serial port or a TCP connection; the constructor picks the
' transport once, from the Puerto_Epelsa column. Every operation builds a fixed-width ASCII
' command that starts with an EPLCMD code and ends in CRLF. zEpelsa_EnviarRecibir sends it over
' the serial or TCP pair, chosen by bPuertoRS, and returns the raw reply. One of two fixed-offset
' analyzers then turns the reply into values and a numeric error code. zEpelsa_MensajeError maps
' that code to translated text, and code 666 also kills any running BAL process. The base-class
' flags mark the scale active only after the constructor connects.
#If Not Bascula_BT Then
Imports System.IO.Ports
Imports System.Net.Sockets
Imports System.Threading
Imports System.Text
Imports Traducs.Traducs

''' <summary>
''' The Overrides members are the entry points the HAL_Balanza base calls. Each one delegates to a
''' z-prefixed private method that formats the command, does the exchange and checks the reply.
''' </summary>
Public Class HAL_BalanzaEpelsa
    Inherits HAL_Balanza

    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    'TCP-IP
    Private ClienteTCP As TcpClient
    ''' <summary>
    ''' Stays Nothing until a TCP connection succeeds. LiberarRecursos checks it, together with
    ''' ClienteTCP, before sending the finish command.
    ''' </summary>
    Private Stream As NetworkStream
    Private mServer As String = "127.0.0.1"
    Private mPort As Integer = DefaultPort
    ''' <summary>
    ''' Besides being the fallback port, it serves as the seconds-to-milliseconds factor for the TCP
    ''' timeouts: 10 * 1000 gives 10000 ms.
    ''' </summary>
    Public Const DefaultPort = 1000

    'PUERTO RS232 
    Private WithEvents ComuRS As New SerialPort
    ''' <summary>
    ''' Filled from the part of a "COMn:baud" setting before the colon; the baud part, when present,
    ''' goes into mBaudRS.
    ''' </summary>
    Private mPortRS As String = "COM1"
    Private mBaudRS As Integer = 38400
    ''' <summary>
    ''' Counted in seconds by the serial receive wait, and multiplied by DefaultPort to give the TCP
    ''' read and write timeouts in milliseconds.
    ''' </summary>
    Private mTimeOut As Integer = 10
    ''' <summary>
    ''' Set only by the constructor. It decides, for every connect, send, receive and disconnect,
    ''' whether the serial pair or the TCP pair is used.
    ''' </summary>
    Private bPuertoRS As Boolean = False

    'PARA PROBAR COMUNICACION
    Private bDebug As Boolean = False

    'COMANDOS
    Private Const CmdFinalizar As String = "EPLCMD099"				'FINALIZAR EL PROGRAMA
    Private Const CmdPesoCero As String = "EPLCMD008"				'RESET DE LA BALANZA
    Private Const CmdDestarar As String = "EPLCMD005"				'BORRA LA TARA
    Private Const CmdTaraNumerica As String = "EPLCMD004"			'TARA EN GRAMOS (38,324 = “00038324”)
    Private Const CmdTaraPesada As String = "EPLCMD002"				'TARA POR PESAJE (EJECUTAR CON EL PLATO VACÍO)
    Private Const CmdFijarTara As String = "EPLCMD003"				'FIJAR LA TARA PARA ADMITIR TRANSACCIONES NO TARADAS
    Private Const CmdPesarAcumular As String = "EPLCMD019"			'PESAJE CON ACUMULACIÓN CAMPOS NUMÉRICOS A ≥ 6
    Private Const CmdUnitarioAcumular As String = "EPLCMD021"		'PESAJE POR UNIDAD (ACUMULACIÓN)
    Private Const CmdMensajeDisplay As String = "EPLCMD017"			'VISUALIZA MENSAJE SOBRE EL DISPLAY
    Private Const CmdBorrarDisplay As String = "EPLCMD018"			'BORRA EL DISPLAY UNA VEZ CONFIGURADO
    Private Const CmdOcultarDisplay As String = "EPLCMD050"			'OCULTA EL DISPLAY
    Private Const CmdMostrarDisplay As String = "EPLCMD051"			'MUESTRA EL DISPLAY (DESHACE EPLCMD017 o EPLCMD050)
    Private Const CmdAbrirCajon As String = "EPLCMD009"				'ABRIR;NO SE COMPRUEBA EL NIVEL DE ENTRADA CP2

    'Campos
    Private mAnchoDisplay As Integer = 18
    ''' <summary>
    ''' Widths of the two display lines. Line one is cut or padded to 18 characters and line two to
    ''' 16, so the message part of CmdMensajeDisplay is always 34 characters.
    ''' </summary>
    Private mAnchoDisplay2 As Integer = 16


    ''' <summary>
    ''' Parses the port setting, starts the local helper if needed, connects, and then registers
    ''' this object as the PC scale. Every failure path shows a message and leaves the object
    ''' without a connection.
    ''' </summary>
    Public Sub New(ByVal drBalanza As DataRow)
        ' Rows that lack either column, or whose link type is not 3, skip everything, so the
        ' object stays unconnected with no display.
        If drBalanza IsNot Nothing AndAlso drBalanza.Table.Columns.Contains("Tipo_Balanza_Enlazada") AndAlso drBalanza.Table.Columns.Contains("Puerto_Epelsa") AndAlso CInt(drBalanza("Tipo_Balanza_Enlazada")) = 3 Then

            Dim txtPuerto As String = drBalanza("Puerto_Epelsa")
            ' For example, "COM3:9600" gives port "COM3" at 9600 baud. "COM3" on its own keeps the
            ' 38400 default.
            If txtPuerto.ToUpper.StartsWith("COM") Then
                Dim aux() As String
                aux = txtPuerto.Split(":")
                mPortRS = CStr(aux(0))
                If aux.Length > 1 Then
                    ' Integer.TryParse writes 0 to mBaudRS when the text after the colon is not a
                    ' number.
                    Integer.TryParse(aux(1), mBaudRS)
                End If
                bPuertoRS = True
                ' Debug traffic logging is switched on for serial ports and for named hosts, but
                ' not for a plain numeric TCP port.
                bDebug = True
            Else
                If Integer.TryParse(txtPuerto, mPort) Then
                    If mPort < 0 OrElse mPort > 65536 Then
                        mPort = DefaultPort
                    End If
                ElseIf txtPuerto.Trim <> "" Then
                    mServer = txtPuerto
                    mPort = DefaultPort
                    bDebug = True
                Else
                    ' A blank value also reaches this branch with mPort zeroed by the failed
                    ' TryParse, so the default is restored.
                    mPort = DefaultPort
                End If
            End If

            ' COMPROBAR SI EL EJECUTABLE ES LA OPCION QUE NOS SOLICITA
            If Not bPuertoRS Then
                If mServer = "localhost" OrElse mServer = "127.0.0.1" Then
                    Dim fileBal As String

                    'Intento obtener la balanza x86
                    fileBal = My.Computer.FileSystem.SpecialDirectories.ProgramFiles.Substring(0, 2) + "\Archivos de Programa\BALANZABPTC\bal.exe"
                    If Not My.Computer.FileSystem.FileExists(fileBal) Then
                        'Intento obtenerla en x64
                        fileBal = My.Computer.FileSystem.SpecialDirectories.ProgramFiles + "\BALANZABPTC\bal.exe"
                        If Not My.Computer.FileSystem.FileExists(fileBal) Then
                            ' Exiting here leaves mBalanzaActiva unset and DisplayAsociado not
                            ' created.
                            MessageBox.Show(Traduc(13892) + "BAL.EXE" + vbNewLine + vbNewLine +
                                        Traduc(13891), Traduc(5086), MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Exit Sub
                        End If
                    End If

                    Dim pro As New Process
                    With pro.StartInfo
                        .FileName = fileBal
                        .WindowStyle = ProcessWindowStyle.Normal
                        ' UseShellExecute lets the executable start in its own normal window,
                        ' separate from this process.
                        .UseShellExecute = True
                    End With
                    If Not pro.Start Then
                        MessageBox.Show(Traduc(13893),
                                     Traduc(5086), MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Exit Sub
                    End If
                End If
            End If

            Try
                mErrorInicializacion = ""
                ' The error text comes back by reference from whichever transport connect ran.
                If Not zEpelsa_Conectar(mErrorInicializacion) Then
                    MessageBox.Show(Traduc(19378) + vbNewLine + mErrorInicializacion,
                                Traduc(5086), MessageBoxButtons.OK, MessageBoxIcon.Error)
                    ' This exit also skips creating the display.
                    Exit Sub
                Else
                    ' On success the base-class fields mark this object as the active PC scale of
                    ' the matching type.
                    mBalanzaActiva = True
                    mSoyBalanzaPC = True
                    mTipoBalanzaPC = HAL_Balanza.TipoBalanzaPC.Epelsa
                    mObjetoBalanzaPC = Me
                End If

            Catch ex As Exception

            End Try

            ' This line is reached after a successful connection, or after any exception inside
            ' the Try block, which the empty Catch swallows.
            DisplayAsociado = New HAL_Display_Epelsa(drBalanza, Me)

        End If
    End Sub

    Protected Overrides Sub LiberarRecursos()
        ' The finish command is sent only if a transport could have been opened: serial mode, or
        ' both TCP objects exist.
        If bPuertoRS OrElse (Not Stream Is Nothing AndAlso Not ClienteTCP Is Nothing) Then
            ' The finish command goes out through zEpelsa_Enviar, which reads no reply, before the
            ' link is closed.
            zEpelsa_Finalizar()
            zEpelsa_Desconectar()
        End If
    End Sub
    Public Overrides Sub OcultarDisplay()
        If bDebug Then
            zLogPerifericos.Add("OcultarDisplay")
        End If
        Dim CadEnv As String = CmdOcultarDisplay + vbCrLf
        ' The reply is read, so it does not linger for the next command, but it is not checked.
        zEpelsa_EnviarRecibir(CadEnv)
    End Sub
    Public Overrides Sub MostrarDisplay()
        If bDebug Then
            zLogPerifericos.Add("MostrarDisplay")
        End If
        Dim CadEnv As String = CmdMostrarDisplay + vbCrLf
        zEpelsa_EnviarRecibir(CadEnv)
    End Sub

    Public Overrides Function BalanzaPC_InicializarDisplayBalanza() As Boolean
        ' Always reports success; the reply status from the clear is not used.
        zEpelsa_BorrarDisplay()
        Return True
    End Function
    Public Overrides Sub BalanzaPC_TararDesdePlato()
        Dim Tara As Decimal
        ' The tare that the reply returns is written to a local variable and then discarded.
        zEpelsa_TararDesdePlato(Tara)
    End Sub
    Public Overrides Sub BalanzaPC_TaraNumerica(ByRef Tara As Decimal)
        ' The reply's tare field overwrites the caller's Tara by reference.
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
    Protected Overrides Function BalanzaPC_Pesar(ByVal NumEmpleado As Decimal, ByVal Descripcion As String, ByVal Precio As Decimal, ByRef Peso As Decimal, ByRef Tara As Decimal, ByRef TaraPrefijada As Boolean, ByRef Importe As Decimal) As Boolean
        Dim Underscore As Integer, bPesar As Boolean

        ' The transaction number in the reply becomes mIdentificadorPesaje as text; it is 0 when
        ' the reply could not be parsed.
        bPesar = zEpelsa_Pesar(Descripcion, Precio, Peso, Tara, TaraPrefijada, Importe, Underscore)
        mIdentificadorPesaje = Underscore.ToString
        Return bPesar

    End Function
    Protected Overrides Function BalanzaPC_Unitario(ByVal NumEmpleado As Decimal, ByVal DescripcionPlu As String, ByVal PrecioPlu As Decimal, ByVal UnidadesPlu As Integer, ByRef Unidades As Decimal, ByRef Importe As Decimal) As Boolean
        Dim Underscore As Integer, bUnitario As Boolean

        ' UnidadesPlu is passed by reference here, so the unit count parsed from a full reply
        ' replaces the requested count before it is copied into Unidades.
        bUnitario = zEpelsa_Unitario(DescripcionPlu, PrecioPlu, UnidadesPlu, Importe, Underscore)
        Unidades = UnidadesPlu
        mIdentificadorPesaje = Underscore.ToString
        Return bUnitario

    End Function
    Public Overrides Sub BalanzaPC_Desbloquear(ByVal InicializarDisplay As Boolean)
        ' Waits a fixed 2 seconds before the display is optionally reset.
        Thread.Sleep(2000)
        If InicializarDisplay Then
            BalanzaPC_InicializarDisplayBalanza()
        End If
    End Sub

    Public Overrides Function BalanzaPC_DameCajonAsociado(ByVal drImpresora As DataRow) As HAL_CajonBase
        ' The drawer object receives this scale so that it can send CmdAbrirCajon through the same
        ' connection.
        Return New HAL_CajonEpelsa(drImpresora, Me)
    End Function

    Public Sub MensajeDisplay(ByVal Linea1 As String, ByVal Linea2 As String)
        zEpelsa_MensajeDisplay(Linea1, Linea2)
    End Sub

    Public Sub AbrirCajon()
        Dim CadEnv As String = CmdAbrirCajon + vbCrLf
        ' The reply is read but not checked.
        zEpelsa_EnviarRecibir(CadEnv)
    End Sub

    ''' <summary>
    ''' Routes to the serial or TCP connect according to bPuertoRS. On failure it returns False with
    ''' translated text in CadError.
    ''' </summary>
    Private Function zEpelsa_Conectar(ByRef CadError As String) As Boolean
        If bPuertoRS Then
            Return zEpelsa_PuertoComConectar(CadError)
        Else
            Return zEpelsa_PuertoTcpConectar(CadError)
        End If
    End Function
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ' DESCONEXION DE LA BALANZA                           '
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Private Sub zEpelsa_Desconectar()
        If bPuertoRS Then
            zEpelsa_PuertoComDesconectar()
        Else
            zEpelsa_PuertoTcpDesconectar()
        End If
    End Sub
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ' FINALIZACION DE PROGRAMA                            '
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Private Sub zEpelsa_Finalizar()
        Dim CadEnv As String = CmdFinalizar + vbCrLf
        zEpelsa_Enviar(CadEnv)
    End Sub
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ' PONER PESO A CERO                                    '
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Private Function zEpelsa_PesoCero() As Boolean
        Dim res As Boolean
        Dim CadEnv As String = CmdPesoCero + vbCrLf
        Dim CadRec As String = zEpelsa_EnviarRecibir(CadEnv)
        Dim CodErr As Integer, Tara As Decimal
        ' Only the status matters here; the tare value parsed from the reply is thrown away.
        If Not zEpelsa_AnalizarRespuestaGenerica(CadRec, Tara, CodErr) Then
            LanzarMensaje(Traduc(3847) & vbCrLf & vbCrLf & CodErr & " " & zEpelsa_MensajeError(CodErr), False)
            res = False
        Else
            res = True
        End If
        Return res
    End Function
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ' BORRAR TARA                                         '
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Private Function zEpelsa_Destarar() As Boolean
        Dim res As Boolean
        Dim CadEnv As String = CmdDestarar + vbCrLf
        Dim CadRec As String = zEpelsa_EnviarRecibir(CadEnv)
        Dim CodErr As Integer, Tara As Decimal
        If Not zEpelsa_AnalizarRespuestaGenerica(CadRec, Tara, CodErr) Then
            LanzarMensaje(Traduc(3852) & vbCrLf & vbCrLf & CodErr & " " & zEpelsa_MensajeError(CodErr), False)
            res = False
        Else
            res = True
        End If
        Return res
    End Function

    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ' TARA NUMERICA                                             '
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Private Function zEpelsa_Tarar(ByRef Tara As Decimal) As Boolean
        Dim res As Boolean
        ' The tare in kilograms becomes whole grams, right-aligned in 5 characters. For example,
        ' 1.5 becomes 1500, which is sent as " 1500"; only the last 5 digits are kept.
        Dim Cadena As String = "     " + CStr(Math.Truncate(Tara * 1000))
        Cadena = Cadena.Substring(Cadena.Length - 5, 5).PadLeft(5)
        Dim CadEnv As String = CmdTaraNumerica + Cadena + vbCrLf
        Dim CadRec As String = zEpelsa_EnviarRecibir(CadEnv)
        Dim CodErr As Integer
        ' If the reply is accepted, Tara now holds the tare field the device reported.
        If Not zEpelsa_AnalizarRespuestaGenerica(CadRec, Tara, CodErr) Then
            LanzarMensaje(Traduc(3856) & vbCrLf & vbCrLf & CodErr & " " & zEpelsa_MensajeError(CodErr), False)
            res = False
        Else
            res = True
        End If
        Return res
    End Function
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ' TARAR PLATO                                               '
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Private Function zEpelsa_TararDesdePlato(ByRef Tara As Decimal) As Boolean
        Dim res As Boolean
        ' Has no argument: the device takes the tare from whatever is on the plate.
        Dim CadEnv As String = CmdTaraPesada + vbCrLf
        Dim CadRec As String = zEpelsa_EnviarRecibir(CadEnv)
        Dim CodErr As Integer
        If Not zEpelsa_AnalizarRespuestaGenerica(CadRec, Tara, CodErr) Then
            LanzarMensaje(Traduc(3856) & vbCrLf & vbCrLf & CodErr & " " & zEpelsa_MensajeError(CodErr), False)
            res = False
        Else
            res = True
        End If
        Return res
    End Function
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ' FIJAR TARA                                               '
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Private Function zEpelsa_FijarTara() As Boolean
        Dim res As Boolean
        Dim CadEnv As String = CmdFijarTara + vbCrLf
        Dim CadRec As String = zEpelsa_EnviarRecibir(CadEnv)
        Dim CodErr As Integer, Tara As Decimal
        If Not zEpelsa_AnalizarRespuestaGenerica(CadRec, Tara, CodErr) Then
            ' The error title differs from the other tare commands, but the reply handling is the
            ' same.
            LanzarMensaje(Traduc(21405) & vbCrLf & vbCrLf & CodErr & " " & zEpelsa_MensajeError(CodErr), False)
            res = False
        Else
            res = True
        End If
        Return res
    End Function
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ' PESAJE CON TARAS                                          '
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Private Function zEpelsa_Pesar(ByVal Descripcion As String, ByVal Precio As Decimal, ByRef Peso As Decimal, ByRef Tara As Decimal, ByRef TaraPrefijada As Boolean, ByRef Importe As Decimal, ByRef NumTransaccion As Integer) As Boolean
        Dim res As Boolean
        Dim CadEnv As String, PeRet As String
        Dim cadprecio As String, cadtara As String, cadprefijo As String, caddescripcion As String

        CadEnv = CmdPesarAcumular

        ' The price is sent as whole cents in 6 characters. For example, 12.34 becomes 1234, sent
        ' as "  1234"; digits above the sixth are dropped.
        cadprecio = "      " + CStr(Math.Truncate(Precio * 100))
        cadprecio = cadprecio.Substring(cadprecio.Length - 6, 6).PadLeft(6)
        ' The description is cut to 16 characters or padded with spaces to 16, which keeps the
        ' following fields at fixed offsets.
        caddescripcion = Descripcion.Substring(0, Math.Min(Descripcion.Length, 16)).PadRight(16)
        cadtara = "     " + CStr(Math.Truncate(Tara * 1000))
        cadtara = cadtara.Substring(cadtara.Length - 5, 5).PadLeft(5)
        cadprefijo = "0"
        ' The frame is 9 + 6 + 16 + 5 + 1 = 37 characters plus CRLF. The final "0" is the prefix
        ' field.
        CadEnv &= cadprecio & caddescripcion & cadtara & cadprefijo + vbCrLf

        PeRet = zEpelsa_EnviarRecibir(CadEnv)
        Dim CodErr As Integer
        ' Passing Nothing for Unidades gives the analyzer a throwaway integer, because a weighed
        ' sale does not report units back.
        If Not zEpelsa_AnalizarRespuestaTransaccion(PeRet, Peso, Nothing, Tara, TaraPrefijada, Importe, NumTransaccion, CodErr) Then
            LanzarMensaje(Traduc(3866) & vbCrLf & vbCrLf & CodErr & " " & zEpelsa_MensajeError(CodErr), False)
            res = False
        Else
            res = True
        End If

        Return res
    End Function

    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ' PESAJE POR UNIDADES                                       '
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Private Function zEpelsa_Unitario(ByVal Descripcion As String, ByVal Precio As Decimal, ByRef Unidades As Integer, ByRef Importe As Decimal, ByRef NumTransaccion As Integer) As Boolean
        Dim res As Boolean
        Dim CadEnv As String, PeRet As String
        Dim cadunid As String, cadprecio As String, caddescripcion As String

        CadEnv = CmdUnitarioAcumular

        ' The unit count takes the last 2 characters, right-aligned: 5 is sent as " 5", while 123
        ' would be sent as "23".
        cadunid = "  " + CStr(Unidades)
        cadunid = cadunid.Substring(cadunid.Length - 2, 2).PadLeft(2)
        cadprecio = "      " + CStr(Math.Truncate(Precio * 100))
        cadprecio = cadprecio.Substring(cadprecio.Length - 6, 6).PadLeft(6)
        caddescripcion = Descripcion.Substring(0, Math.Min(Descripcion.Length, 16)).PadRight(16)
        ' The frame is 9 + 2 + 6 + 16 = 33 characters plus CRLF.
        CadEnv &= cadunid & cadprecio & caddescripcion + vbCrLf

        PeRet = zEpelsa_EnviarRecibir(CadEnv)
        Dim CodErr As Integer
        ' Weight, tare and the tare flag receive throwaway values; units, amount and the
        ' transaction number are the outputs.
        If Not zEpelsa_AnalizarRespuestaTransaccion(PeRet, Nothing, Unidades, Nothing, Nothing, Importe, NumTransaccion, CodErr) Then
            LanzarMensaje(Traduc(3866) & vbCrLf & vbCrLf & CodErr & " " & zEpelsa_MensajeError(CodErr), False)
            res = False
        Else
            res = True
        End If

        Return res
    End Function

    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ' SACAR UN MENSAJE POR DISPLAY                              '
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Private Sub zEpelsa_MensajeDisplay(ByVal Linea1 As String, ByVal Linea2 As String)
        Dim cadlin1 As String, cadlin2 As String
        ' For example, "TOTAL" becomes "TOTAL" followed by 13 spaces, making 18 characters. Longer
        ' text is cut at 18.
        cadlin1 = Linea1.Substring(0, Math.Min(Linea1.Length, mAnchoDisplay)).PadRight(mAnchoDisplay)
        cadlin2 = Linea2.Substring(0, Math.Min(Linea2.Length, mAnchoDisplay2)).PadRight(mAnchoDisplay2)
        Dim CadEnv As String = CmdMensajeDisplay + cadlin1 + cadlin2 + vbCrLf
        Dim CadRec As String = zEpelsa_EnviarRecibir(CadEnv)
        Dim CodErr As Integer, ImporteAdeudo As Decimal
        ' The analyzer result is ignored, so a failed display message shows no error to the user.
        zEpelsa_AnalizarRespuestaGenerica(CadRec, ImporteAdeudo, CodErr)
    End Sub

    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ' BORRA EL DISPLAY                                          '
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Private Sub zEpelsa_BorrarDisplay()
        Dim CadEnv As String = CmdBorrarDisplay + vbCrLf
        Dim CadRec As String = zEpelsa_EnviarRecibir(CadEnv)
        Dim CodErr As Integer, ImporteAdeudo As Decimal
        zEpelsa_AnalizarRespuestaGenerica(CadRec, ImporteAdeudo, CodErr)
    End Sub

    ''' <summary>
    ''' Each call sends and then blocks until a reply arrives. Serial replies wait at most about 10
    ''' seconds plus 2; TCP replies wait up to 10 s for each read.
    ''' </summary>
    Private Function zEpelsa_EnviarRecibir(ByVal Cadena As String) As String
        If bPuertoRS Then
            zEpelsa_PuertoComEnviar(Cadena)
            Return zEpelsa_PuertoComRecibir()
        Else
            zEpelsa_PuertoTcpEnviar(Cadena)
            Return zEpelsa_PuertoTcpRecibir()
        End If
    End Function

    ''' <summary>
    ''' Send only, with no read. It is used for the finish command, where no reply is awaited before
    ''' disconnecting.
    ''' </summary>
    Private Sub zEpelsa_Enviar(ByVal Cadena As String)
        If bPuertoRS Then
            zEpelsa_PuertoComEnviar(Cadena)
        Else
            zEpelsa_PuertoTcpEnviar(Cadena)
        End If
    End Sub

    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ' PUERTO SERIE                                              '
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

    Private Function zEpelsa_PuertoComConectar(ByRef CadError As String) As Boolean
        ' Setting any property, for example an invalid PortName, fails here before the port is
        ' opened.
        Try
            ComuRS.PortName = mPortRS
            ComuRS.BaudRate = mBaudRS
            ComuRS.DataBits = 8
            ComuRS.Parity = Parity.None
            ComuRS.StopBits = StopBits.One
            ComuRS.Handshake = Handshake.None
        Catch ex As Exception
            CadError = Traduc(19372) 'ERROR Confi. Parametros RS232
            Return False
        End Try

        ' An already open port is reused as it is, so the settings above apply only if the port is
        ' closed at this point.
        If Not ComuRS.IsOpen Then
            Try
                ComuRS.Open()
            Catch ex As IO.IOException
                CadError = Traduc(19373) + vbNewLine + ex.Message  'Puerto no disponible
                Return False
            Catch ex As UnauthorizedAccessException
                CadError = Traduc(19374) + vbNewLine + ex.Message    'ERROR Acceso denegado
                Return False
            Catch ex As Exception
                CadError = Traduc(19375) + vbNewLine + ex.Message    'ERROR Puerto Com. Acceso denegado
                Return False
            End Try
        End If
        Return True
    End Function

    Private Sub zEpelsa_PuertoComDesconectar()
        If ComuRS.IsOpen Then
            ' Unread input is dropped before closing, so stale bytes cannot be read after a later
            ' reopen.
            ComuRS.DiscardInBuffer()
            ComuRS.Close()
        End If
    End Sub

    Private Sub zEpelsa_PuertoComEnviar(ByVal Cadena As String)
        ' When the port is closed nothing is sent, and the following receive simply times out and
        ' returns "".
        If ComuRS.IsOpen Then
            ComuRS.Write(Cadena)
        End If
    End Sub

    Private Function zEpelsa_PuertoComRecibir() As String
        Dim Texto As String
        Dim t1 As Date = Date.Now
        'Espero a recibir los datos
        While ComuRS.BytesToRead = 0
            If DateDiff(DateInterval.Second, t1, Date.Now) > mTimeOut Then
                Return ""
            End If
        End While
        t1 = Date.Now
        'Espero dos segundos porque puede estar fragmentado y leo todos los datos
        Do
        Loop While DateDiff(DateInterval.Second, t1, Date.Now) < 2
        ' Returns all buffered text at once; the serial path never checks for the CRLF terminator.
        Texto = ComuRS.ReadExisting
        Return Texto
    End Function

    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ' LAN - TCPIP                                               '
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Private Function zEpelsa_PuertoTcpConectar(ByRef CadError As String) As Boolean
        Try
            ' The TcpClient constructor resolves the host and connects synchronously, and throws
            ' if that fails.
            ClienteTCP = New TcpClient(mServer, mPort)
            Stream = ClienteTCP.GetStream
            ' Gives 10 * 1000 = 10000 ms. A read that times out throws, which makes
            ' zEpelsa_PuertoTcpRecibir return the 666 marker.
            Stream.ReadTimeout = mTimeOut * DefaultPort
            Stream.WriteTimeout = mTimeOut * DefaultPort
        Catch ex As Exception
            CadError = Traduc(19376) + vbNewLine + ex.Message 'ERROR de conexcion
            Return False
        End Try
        Return True
    End Function

    Private Sub zEpelsa_PuertoTcpDesconectar()
        Try
            ' Any exception here, including one from objects that were never created, is
            ' swallowed.
            Stream.Close()
            ClienteTCP.Close()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub zEpelsa_PuertoTcpEnviar(ByVal Cadena As String)
        Try
            If bDebug Then
                ' The last two characters are dropped so the CRLF terminator does not appear in
                ' the log.
                zLogPerifericos.Add("-> " + Cadena.Substring(0, Cadena.Length - 2))
            End If
            Dim bytMen(255) As Byte
            ' The ASCII encoding turns characters outside 7-bit ASCII, such as accented letters in
            ' a description, into '?'.
            bytMen = ASCIIEncoding.ASCII.GetBytes(Cadena)
            Stream.Write(bytMen, 0, bytMen.Length)
            Stream.Flush()
        Catch ex As Exception
            ' Send errors are logged and not rethrown. The caller still goes on to read, which
            ' then usually fails or times out.
            zLogPerifericos.Add("EX> " + ex.Message)
            zLogPerifericos.Add("    ENVIANDO " + Cadena.Substring(0, Cadena.Length - 2))
        End Try
    End Sub

    Private Function zEpelsa_PuertoTcpRecibir() As String
        Try
            ' Reads come in chunks of at most 256 bytes and are appended until the reply is
            ' complete.
            Dim bytres(255) As Byte, ResMen As String
            Dim nbytesrec As Integer
            ' Reads are repeated until the reply ends in CRLF or the connection returns no data.
            nbytesrec = Stream.Read(bytres, 0, bytres.Length)
            ResMen = System.Text.Encoding.ASCII.GetString(bytres, 0, nbytesrec)
            Do While nbytesrec > 0 AndAlso Not ResMen.EndsWith(vbCrLf)
                nbytesrec = Stream.Read(bytres, 0, bytres.Length)
                ResMen &= System.Text.Encoding.ASCII.GetString(bytres, 0, nbytesrec)
            Loop
            If bDebug Then
                ' In debug mode, a reply shorter than two characters, such as an empty read, makes
                ' this Substring throw. The catch then returns the 666 marker.
                zLogPerifericos.Add("<- " + ResMen.Substring(0, ResMen.Length - 2))
            End If
            Return ResMen
        Catch ex As Exception
            zLogPerifericos.Add("EX< " + ex.Message)
            ' This text ends in "KO666", so either analyzer turns it into code 666 and kills the
            ' BAL process.
            Return "CMDXXXKO666"
        End Try
    End Function

    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ' ANALISIS DE MENSAJE DE RESPUESTA                          '
    ' SOLO PARA TRANSACCIONES Y DE PESO                         '
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Private Function zEpelsa_AnalizarRespuestaTransaccion(ByVal Cadena As String, ByRef Peso As Decimal, ByRef Unidades As Integer, ByRef Tara As Decimal, ByRef TaraPrefijada As Boolean, ByRef Importe As Decimal, ByRef NumTransac As Integer, ByRef CodErr As Integer) As Boolean
        Dim CadPeso As String, CadUnidades As String, CadImporte As String
        Dim CadNTrans As String, CadTara As String, CadTPre As String, CadK0 As String, CadErr As String

        'Cuando caen las dos primeras comillas, el getstring cae ya sin ellas
        'y por eso esta comparacion que hago es distinta
        '''''''''''''''''''''''''''''''''
        If Cadena.EndsWith(vbCrLf) Then
            ' The terminator is stripped first so that the end checks and offsets below work on
            ' the payload only.
            Cadena = Cadena.Substring(0, Cadena.Length - 2)
        End If

        '55 ENTONCES, MINIMIZADO
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        If Cadena.ToUpper.EndsWith("KO055") Then
            CodErr = 55
            If bDebug Then
                zLogPerifericos.Add("CÓDIGO ERROR 55 - BAL MINIMIZADO")
            End If
            Return False

            ' ERROR TRUNCADO 666
            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ElseIf Cadena.ToUpper.EndsWith("KO666") Then
            CodErr = 666
            zLogPerifericos.Add("CÓDIGO ERROR 666 - SE HA PERDIDO LA CONEXIÓN CON BAL")
            ' A lost connection also kills the BAL process, on the assumption that it will be
            ' started again.
            MatarProcesoBAL()
            Return False

            ' NO ES UNA RESPUESTA SUFICIENTE
            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ElseIf Cadena.Length < 70 AndAlso Cadena.Length >= 5 AndAlso Cadena.Substring(Cadena.Length - 5, 2) <> "OK" AndAlso Cadena.Substring(Cadena.Length - 5, 2) <> "KO" Then
            CodErr = 667
            If bDebug Then
                zLogPerifericos.Add("CÓDIGO ERROR 667 - RESPUESTA TRUNCADA")
            Else
                ' Outside debug mode the log line includes the reply text; in debug mode it has
                ' already been logged on receipt.
                zLogPerifericos.Add("CÓDIGO ERROR 667 - RESPUESTA TRUNCADA:" + Cadena)
            End If
            Return False

            '' SI PARECE SER LA RESPUESTA POR PESAJE 
        ElseIf Cadena.Length < 70 Then
            ' A short reply that does carry a status is read with the generic layout, so only Tara
            ' and CodErr are written.
            Return zEpelsa_AnalizarRespuestaGenerica(Cadena, Tara, CodErr)

            '''''''''''''''''''''''''''''''''''''
            '' SI PARECE SER LA RESPUESTA NORMAL
            '''''''''''''''''''''''''''''''''''''
        Else
            CadPeso = ""
            If Cadena.Length >= 13 Then
                ' Full-reply layout (0-based): weight 6–12, units 13–14, amount 23–31, transaction
                ' 32–36, tare 37–42, prefixed-tare flag 60, status 65–66, code 67–69. Each length
                ' check leaves a field empty if the reply is too short for it.
                CadPeso = Cadena.Substring(6, 7)
            End If
            CadUnidades = ""
            If Cadena.Length >= 15 Then
                CadUnidades = Cadena.Substring(13, 2)
            End If
            CadImporte = ""
            If Cadena.Length >= 32 Then
                CadImporte = Cadena.Substring(23, 9)
            End If
            CadNTrans = ""
            If Cadena.Length >= 37 Then
                CadNTrans = Cadena.Substring(32, 5)
            End If
            CadTara = ""
            If Cadena.Length >= 43 Then
                CadTara = Cadena.Substring(37, 6)
            End If
            CadTPre = ""
            If Cadena.Length >= 61 Then
                CadTPre = Cadena.Substring(60, 1)
            End If
            CadK0 = ""
            If Cadena.Length >= 67 Then
                CadK0 = Cadena.Substring(65, 2)
            End If
            CadErr = ""
            If Cadena.Length >= 70 Then
                CadErr = Cadena.Substring(67, 3)
            End If

            ' Each failed TryParse writes 0 to its output. A negative weight or unit count is
            ' forced to 1.
            Decimal.TryParse(CadPeso, Peso)
            If Peso < 0 Then Peso = 1
            Integer.TryParse(CadUnidades, Unidades)
            If Unidades < 0 Then Unidades = 1

            Decimal.TryParse(CadImporte, Importe)
            Integer.TryParse(CadNTrans, NumTransac)
            Decimal.TryParse(CadTara, Tara)
            Integer.TryParse(CadErr, CodErr)
            ' Only the character "1" marks the tare as prefixed; anything else, including a
            ' missing field, counts as not prefixed.
            If CadTPre = "1" Then
                TaraPrefijada = True
            Else
                TaraPrefijada = False
            End If
            If bDebug AndAlso CadK0.ToUpper <> "OK" Then
                zLogPerifericos.Add("CÓDIGO ERROR " & CodErr)
            End If
            ' Success depends only on the status field being "OK" in any case. The parsed code is
            ' returned either way.
            If CadK0.ToUpper = "OK" Then
                Return True
            Else
                Return False
            End If
        End If

    End Function

    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ' ANALISIS DE MENSAJE DE RESPUESTA                          '
    ' PARA LOS COMANDOS DIFERENTES A TRANSACTIONS               '
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Private Function zEpelsa_AnalizarRespuestaGenerica(ByVal Cadena As String, ByRef Tara As Decimal, ByRef CodErr As Integer) As Boolean
        Dim CadTara As String, CadK0 As String, CadCodErr As String

        'Cuando caen las dos primeras comillas, el getstring cae ya sin ellas
        'y por eso esta comparacion que hago es distinta
        ''''''''''''''''''''''''''''
        If Cadena.EndsWith(vbCrLf) Then Cadena = Cadena.Substring(0, Cadena.Length - 2)

        ' ERROR 55 - MINIMIZADA 
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        If Cadena.ToUpper.EndsWith("KO055") Then
            CodErr = 55
            If bDebug Then
                zLogPerifericos.Add("CÓDIGO ERROR 55 - BAL MINIMIZADO")
            End If
            Return False


            ' ERROR 666 TCP/IP DESCONECTADO 
            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ElseIf Cadena.ToUpper.EndsWith("KO666") Then
            CodErr = 666
            zLogPerifericos.Add("ERROR 666 - SE HA PERDIDO LA CONEXIÓN CON BAL")
            MatarProcesoBAL()
            Return False

            ' NORMAL
            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        Else
            CadTara = ""
            If Cadena.Length >= 12 Then
                ' Missing fields stay empty, and the TryParse calls below then give 0 for both
                ' tare and code.
                CadTara = Cadena.Substring(6, 6)
            End If
            CadK0 = ""
            If Cadena.Length >= 36 Then
                CadK0 = Cadena.Substring(34, 2)
            End If
            CadCodErr = ""
            If Cadena.Length >= 39 Then
                CadCodErr = Cadena.Substring(36, 3)
            End If
            Decimal.TryParse(CadTara, Tara)
            Integer.TryParse(CadCodErr, CodErr)
            If bDebug AndAlso CadK0.ToUpper <> "OK" Then
                zLogPerifericos.Add("CÓDIGO ERROR " & CadCodErr)
            End If

            ' CodErr is 0 whenever no code field could be parsed. So a code of 0 only counts as
            ' success when the code field was present; shorter replies, including the empty
            ' string a serial timeout returns, do not.
            If CadK0.ToUpper = "OK" OrElse (CadCodErr <> "" AndAlso CodErr = 0) Then
                Return True
            Else
                Return False
            End If
        End If

    End Function

    ''' <summary>
    ''' Kills every process whose name is BAL. It logs each kill, and logs a separate line when none
    ''' was found.
    ''' </summary>
    Private Sub MatarProcesoBAL()
        Try
            Dim i As Integer = 0
            ' GetProcessesByName matches the name without the ".exe" extension.
            For Each Proc As Process In Process.GetProcessesByName("BAL")
                i += 1
                zLogPerifericos.Add("MATANDO BAL")
                Proc.Kill()
            Next
            If i = 0 Then
                zLogPerifericos.Add("NO SE HA ENCONTRADO NINGÚN PROCESO BAL.")
            End If
        Catch ex As Exception
            ' A failure to list or kill processes is logged and not rethrown, so the analyzers
            ' still return False normally.
            zLogPerifericos.Add("ERROR AL MATAR BAL " + ex.Message)
        End Try
    End Sub

    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ' ANALISIS DE MENSAJES DE ERROR                             '
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Private Function zEpelsa_MensajeError(ByVal Cod As Integer) As String
        Select Case Cod
            Case 1
                Return Traduc(19379)
            Case 2
                Return Traduc(19380)
            Case 3
                Return Traduc(19381)
            Case 4
                Return Traduc(19382)
            Case 5
                Return Traduc(19383)
            Case 6
                Return Traduc(19384)
            Case 7
                Return Traduc(19385)
            Case 8
                Return Traduc(19386)
            ' Codes 10 and 14 share the same text.
            Case 10
                Return Traduc(19387)
            Case 13
                Return Traduc(19388)
            Case 14
                Return Traduc(19387)
            Case 15
                Return Traduc(19389)
            Case 18
                Return Traduc(19390)
            Case 19
                Return Traduc(17439)
            Case 21
                Return Traduc(19391)
            Case 25
                Return Traduc(19392)
            Case 26
                Return Traduc(19393)
            Case 27
                Return Traduc(19394)
            Case 28
                Return Traduc(19395)
            Case 29
                Return Traduc(19396)
            Case 31
                Return Traduc(19397)
            Case 32
                Return Traduc(19398)
            Case 33
                Return Traduc(19399)
            Case 35
                Return Traduc(19400)
            Case 38
                Return Traduc(19401)
            Case 39
                Return Traduc(19402)
            Case 43
                Return Traduc(19403)
            Case 44
                Return Traduc(19404)
            Case 45
                Return Traduc(19405)
            Case 47
                Return Traduc(19406)
            Case 48
                Return Traduc(19407)
            Case 49
                Return Traduc(19408)
            Case 50
                Return Traduc(19409)
            Case 51
                Return Traduc(19410)
            Case 52
                Return Traduc(19411)
            Case 53
                Return Traduc(19412)
            Case 54
                Return Traduc(19413)
            Case 55
                Return Traduc(19414)
            Case 666
                Return Traduc(19415)
            Case 667
                'Comunicación truncada
                Return Traduc(20510)
            ' Any unlisted code, including 0, falls back to a generic message.
            Case Else
                Return Traduc(4986)
        End Select

    End Function

End Class
#End If
