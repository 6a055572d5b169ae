' Drives a command session to a synchronization agent from the client side and defines the command
' objects sent over it. Each caller copies Marca, Aplicacion and Empresa from a CmdBdpParamHeader
' into a command object, adds its own parameters and calls Sesion.Invoke. It then reports the
' outcome as a string, where "" means success and anything else is either the reply's CadenaError
' or an exception message. Sending is a start, per-file upload, then finalize-or-cancel sequence
' on one object, while downloading is split across two separate caller methods. Every command
' object turns its fields into an ordered list of byte arrays and reads them back by index, so
' both ends must keep the same order.
#Region "CALLERS DE TRANSFERENCIA DE FICHEROS"
Public Class CmdAgenteClienteCaller


#Region "CLIENTE"

    ''' <summary>
    ''' AGENTE CLIENTE: 
    ''' SUBIR DIRECTORIO DE PUBLICACIÓN CLIENTE-->CENTRAL
    ''' </summary>
    Public Shared Function Enviar(ByVal Sesion As ICommandCallSession, ByVal Header As CmdBdpParamHeader, ByVal DirectorioEnvioLocal As String, ByVal FechaEnvio As Date, ByVal Terminal As Integer, ByVal VersionDatos As Integer, ByVal ID_UsuarioCliente As String, Optional ByVal MaxLengthTransferencia As Integer = 65535) As String

        'COMPROBAR DIRECTORIO EXISTE
        If String.IsNullOrEmpty(DirectorioEnvioLocal) OrElse My.Computer.FileSystem.DirectoryExists(DirectorioEnvioLocal) = False Then
            ' Checked before anything is sent, so a missing directory returns at once and there is
            ' no publication to cancel.
            Return "ERROR: NO EXISTE EL DIRECTORIO DE ENVÍO LOCAL"
        End If

        ' Declared outside the Try so the Catch can send CancelarProceso on this same instance;
        ' the object is reused for start, finish and cancel, so the header fields and parameters
        ' set here travel with every later call.
        Dim cmdUploadFile As New CmdDTO001_ClienteEnviar
        Try

            'KEY CMD
            cmdUploadFile.Marca = Header.Marca
            cmdUploadFile.Aplicacion = Header.Aplicacion
            cmdUploadFile.Empresa = Header.Empresa

            'PARAMETROS DEL COMANDO
            cmdUploadFile.Accion = CmdDTO001_ClienteEnviar.TipoAccion.IniciarEnvio
            cmdUploadFile.Terminal = Terminal
            cmdUploadFile.FechaPublicacion = FechaEnvio
            cmdUploadFile.VersionDatos = VersionDatos
            cmdUploadFile.ID_UsuarioCliente = ID_UsuarioCliente

            'LLAMADA
            Sesion.Invoke(cmdUploadFile)

            'RESULTADO
            If (cmdUploadFile.CadenaError <> "") Then
                Return cmdUploadFile.CadenaError
            ElseIf (String.IsNullOrEmpty(cmdUploadFile.UploadFolder)) Then
                Return "ERROR: CARPETA DE SUBIDA NO ESPECIFICADA"
            End If

            'SUBIR NUEVOS FICHEROS
            Dim Listado = My.Computer.FileSystem.GetFiles(DirectorioEnvioLocal, FileIO.SearchOption.SearchAllSubDirectories)
            For Each subItem In Listado

                'CALCULAR CARPETA SUBIDA
                Dim RemotePath As String = FileSystemUtils.RemoveBaseDirectory(subItem, DirectorioEnvioLocal)
                ' The part of the local path returned by RemoveBaseDirectory is appended to the
                ' server-given UploadFolder, so the remote file name depends on both.
                Dim FicheroRemoto As String = My.Computer.FileSystem.CombinePath(cmdUploadFile.UploadFolder, RemotePath)

                'ENVIAR FICHERO
                Dim Result As String = CmdFileCaller.UploadFile(Sesion, subItem, FicheroRemoto)
                ' The first file whose UploadFile result is non-empty stops the loop, so later
                ' files are never sent.
                If (Result <> "") Then

                    'CANCELAR PUBLICACION PARCIAL
                    CancelarPublicacion(Sesion, cmdUploadFile)

                    'RETORNAR ERROR
                    Return Result

                End If

            Next

            'FINALIZAR PUBLICACION CORRECTAMENTE
            cmdUploadFile.Accion = CmdDTO001_ClienteEnviar.TipoAccion.FinalizarOk
            Sesion.Invoke(cmdUploadFile)
            If (cmdUploadFile.CadenaError <> "") Then

                'CANCELAR PUBLICACION ERRONEA
                CancelarPublicacion(Sesion, cmdUploadFile)

                ' A rejected FinalizarOk still sends CancelarProceso before the server's message
                ' is returned.
                Return cmdUploadFile.CadenaError
            End If

            'RETORNAR ÉXITO
            Return ""

        Catch ex As Exception

            'CANCELAR PUBLICACION ERRONEA
            CancelarPublicacion(Sesion, cmdUploadFile)

            ' Any exception from Invoke, the file listing or path building lands here, triggers a
            ' cancel and is returned with the EXCEPCIÓN prefix instead of propagating.
            Return "EXCEPCIÓN: " & ex.Message
        End Try
    End Function


    ''' <summary>
    ''' Overwrites Accion on the shared object and ignores any failure of the cancel call, so it
    ''' never throws into Enviar's error paths.
    ''' </summary>
    Private Shared Sub CancelarPublicacion(ByVal Sesion As ICommandCallSession, ByVal cmdUploadFile As CmdDTO001_ClienteEnviar)
        Try
            'CANCELAR PUBLICACION PARCIAL
            cmdUploadFile.Accion = CmdDTO001_ClienteEnviar.TipoAccion.CancelarProceso
            Sesion.Invoke(cmdUploadFile)
        Catch ex As Exception
            'NADA
        End Try
    End Sub

    ''' <summary>
    ''' The function-name variable starts as an empty list, so the error and exception paths return
    ''' that empty list and put the message in CadenaError.
    ''' </summary>
    Public Shared Function ListaPublicaciones(ByVal Sesion As ICommandCallSession, ByVal Header As CmdBdpParamHeader, ByRef CadenaError As String) As List(Of BD_Publicacion)

        ListaPublicaciones = New List(Of BD_Publicacion)

        Dim cmd002 As New CmdDTO002_ClienteListaPublicaciones()
        Try
            ' CadenaError is cleared first so a value left over from the caller's previous use
            ' cannot be mistaken for a new failure.
            CadenaError = ""

            cmd002.Marca = Header.Marca
            cmd002.Aplicacion = Header.Aplicacion
            cmd002.Empresa = Header.Empresa
            Sesion.Invoke(cmd002)

            If (cmd002.CadenaError <> "") Then
                CadenaError = cmd002.CadenaError
                Return ListaPublicaciones
            End If
            ' The returned list is the command object's own list instance, filled by its
            ' DeserializeResult.
            ListaPublicaciones = cmd002.ListaPublicaciones
        Catch ex As Exception
            CadenaError = ex.Message
        End Try
    End Function


    ''' <summary>
    ''' Same pattern as ListaPublicaciones: an empty list plus the message on failure, the reply's
    ''' list on success.
    ''' </summary>
    Public Shared Function ListaEnvios(ByVal Sesion As ICommandCallSession, ByVal Header As CmdBdpParamHeader, ByRef CadenaError As String) As List(Of BD_Envio)

        ListaEnvios = New List(Of BD_Envio)

        Dim cmd004 As New CmdDTO004_ClienteListaEnvios()
        Try
            CadenaError = ""

            cmd004.Marca = Header.Marca
            cmd004.Aplicacion = Header.Aplicacion
            cmd004.Empresa = Header.Empresa
            Sesion.Invoke(cmd004)

            If (cmd004.CadenaError <> "") Then
                CadenaError = cmd004.CadenaError
                Return ListaEnvios
            End If
            ListaEnvios = cmd004.ListaEnvios
        Catch ex As Exception
            CadenaError = ex.Message
        End Try
    End Function

    ''' <summary>
    ''' AGENTE CLIENTE: 
    ''' INICIAR DESCARGA DE PUBLICACIÓN
    ''' </summary>
    Public Shared Function IxverenrPublicacion_Descargar(ByVal Sesion As ICommandCallSession, ByVal Header As CmdBdpParamHeader, ByVal VersionDatos As Integer, ByVal ID_BaseDatos As String, ByVal Id_Publicacion As Integer, ByVal DirectorioDescarga As String, Optional ByVal MaxLengthTransferencia As Integer = 65535) As String

        Dim cmdDownload As New CmdDTO003_ClienteIxverenrPublicacion
        Try

            'Iniciar Descarga
            cmdDownload.Marca = Header.Marca
            cmdDownload.Aplicacion = Header.Aplicacion
            cmdDownload.Empresa = Header.Empresa
            ' This method only downloads and never sends FinalizarOk. That step is
            ' IxverenrPublicacion_FinalizarOK.
            cmdDownload.Accion = CmdDTO003_ClienteIxverenrPublicacion.TipoAccion.IniciarDescarga
            cmdDownload.IdPublicacion = Id_Publicacion
            cmdDownload.VersionDatos = VersionDatos
            cmdDownload.ID_BaseDatos = ID_BaseDatos
            ' The reply carries DownloadFolder and ListaDescargas; each remote path is redirected
            ' from DownloadFolder into DirectorioDescarga and fetched with MaxLengthTransferencia
            ' passed through to DownloadFile.
            Sesion.Invoke(cmdDownload)

            'RESULTADO
            If (cmdDownload.CadenaError <> "") Then
                Return cmdDownload.CadenaError
            ElseIf (String.IsNullOrEmpty(cmdDownload.DownloadFolder)) Then
                ' Checked after CadenaError, so a server error message takes precedence over this
                ' local one.
                Return "ERROR: CARPETA DE DESCARGA NO ESPECIFICADA"
            End If

            'COPIAR FICHEROS
            For Each FicheroRemoto In cmdDownload.ListaDescargas

                'CALCULAR FICHERO LOCAL
                Dim FicheroLocal As String = FileSystemUtils.RedirectFilePath(FicheroRemoto, cmdDownload.DownloadFolder, DirectorioDescarga)

                'COPIAR FICHERO LOCAL
                Dim Resultado As String = CmdFileCaller.DownloadFile(Sesion, FicheroRemoto, FicheroLocal, MaxLengthTransferencia)
                If (Resultado <> "") Then
                    ' The first failed file ends the method; files copied before it stay in
                    ' DirectorioDescarga and no cancel action is sent.
                    Return "ERROR DESCARGANDO FICHERO: " & Resultado
                End If
            Next

        Catch ex As Exception
            Return "EXCEPCIÓN DESCARGANDO FICHEROS: " & ex.Message
        End Try

        'RETORNAR OK
        Return ""
    End Function


    ''' <summary>
    ''' AGENTE CLIENTE: 
    ''' FINALIZAR IXVERENCIÓN DE PUBLICACIÓN
    ''' </summary>
    Public Shared Function IxverenrPublicacion_FinalizarOK(ByVal Sesion As ICommandCallSession, ByVal Header As CmdBdpParamHeader, ByVal VersionDatos As Integer, ByVal ID_BaseDatos As String, ByVal Id_Publicacion As Integer, Optional ByVal MaxLengthTransferencia As Integer = 65535) As String

        ' A new object is built, so this call shares no state with IxverenrPublicacion_Descargar;
        ' the caller must pass the same IdPublicacion, VersionDatos and ID_BaseDatos itself.
        Dim cmdDownload As New CmdDTO003_ClienteIxverenrPublicacion
        Try
            'Ejecutar Post-Sync
            cmdDownload.Marca = Header.Marca
            cmdDownload.Aplicacion = Header.Aplicacion
            cmdDownload.Empresa = Header.Empresa
            cmdDownload.Accion = CmdDTO003_ClienteIxverenrPublicacion.TipoAccion.FinalizarOk
            cmdDownload.IdPublicacion = Id_Publicacion
            cmdDownload.VersionDatos = VersionDatos
            cmdDownload.ID_BaseDatos = ID_BaseDatos
            Sesion.Invoke(cmdDownload)

            If (cmdDownload.CadenaError <> "") Then
                Return cmdDownload.CadenaError
            End If
        Catch ex As Exception
            Return "EXCEPCIÓN DESCARGANDO FICHEROS: " & ex.Message
        End Try
        Return ""
    End Function

    Public Shared Function SincronizaAgenteClienteConAgenteCentral(ByVal Sesion As ICommandCallSession, ByVal Header As CmdBdpParamHeader, ByVal AgenteCentralRemotoDireccion As String, ByVal TokenAcceso As String) As String
        ' Only the address and token are passed on, and only CadenaError is read back, so success
        ' is just an empty error string.
        Dim cmdSyncCentral As New CmdDTO005_ClienteSincronizaConCentral
        Try

            'PARAMETROS
            cmdSyncCentral.Marca = Header.Marca
            cmdSyncCentral.Aplicacion = Header.Aplicacion
            cmdSyncCentral.Empresa = Header.Empresa
            cmdSyncCentral.AgenteCentralRemotoDireccion = AgenteCentralRemotoDireccion
            cmdSyncCentral.TokenAcceso = TokenAcceso

            'LLAMADA
            Sesion.Invoke(cmdSyncCentral)
            If (cmdSyncCentral.CadenaError <> "") Then
                Return cmdSyncCentral.CadenaError
            End If
        Catch ex As Exception
            Return "EXCEPCIÓN DESCARGANDO FICHEROS: " & ex.Message
        End Try
        Return ""
    End Function

    Public Shared Function TestConexionConAgenteCentralRemoto(ByVal Sesion As ICommandCallSession, ByVal Header As CmdBdpParamHeader, ByVal AgenteCentralRemotoDireccion As String, ByVal TokenAcceso As String) As String
        ' Same shape as SincronizaAgenteClienteConAgenteCentral, but sends the test-connection
        ' command instead of the sync command.
        Dim cmd009 As New CmdDTO009_ClienteTestConexionCentralRemoto
        Try
            'PARAMETROS
            cmd009.Marca = Header.Marca
            cmd009.Aplicacion = Header.Aplicacion
            cmd009.Empresa = Header.Empresa
            cmd009.AgenteCentralRemotoDireccion = AgenteCentralRemotoDireccion
            cmd009.TokenAcceso = TokenAcceso
            'LLAMADA
            Sesion.Invoke(cmd009)
            If (cmd009.CadenaError <> "") Then
                Return cmd009.CadenaError
            End If
        Catch ex As Exception
            Return "EXCEPCIÓN DESCARGANDO FICHEROS: " & ex.Message
        End Try
        Return ""
    End Function

    Public Shared Function PublicacionesParaTerminal(ByVal Sesion As ICommandCallSession, ByVal InfoTerminal As CmdDTO006_ClientePublicacionesParaTerminal) As String
        ' The only caller here that checks for a missing or disconnected session first; the caller
        ' builds and fills InfoTerminal itself and reads the results from it afterwards.
        If (Not (Sesion Is Nothing)) AndAlso (Sesion.IsConnected) Then
            Try
                Sesion.Invoke(InfoTerminal)
            Catch ex As Exception
                ' The exception message is written into the object, so the returned string and
                ' InfoTerminal.CadenaError stay in agreement.
                InfoTerminal.CadenaError = ex.Message
            End Try
        Else
            Return "ERROR: AGENTE DE SINCRONIZACIÓN CLIENTE NO DISPONIBLE"
        End If
        Return InfoTerminal.CadenaError
    End Function

    ''' <summary>
    ''' Same pattern as ListaPublicaciones: an empty list plus the message on failure, the reply's
    ''' list on success.
    ''' </summary>
    Public Shared Function ListaSyncTerminal(ByVal Sesion As ICommandCallSession, ByVal Header As CmdBdpParamHeader, ByRef CadenaError As String) As List(Of BD_SyncTerminal)

        ListaSyncTerminal = New List(Of BD_SyncTerminal)

        Dim cmd007 As New CmdDTO007_ClienteListaSyncTerminal()
        Try
            CadenaError = ""

            cmd007.Marca = Header.Marca
            cmd007.Aplicacion = Header.Aplicacion
            cmd007.Empresa = Header.Empresa
            Sesion.Invoke(cmd007)

            If (cmd007.CadenaError <> "") Then
                CadenaError = cmd007.CadenaError
                Return ListaSyncTerminal
            End If
            ListaSyncTerminal = cmd007.ListaSyncTerminal
        Catch ex As Exception
            CadenaError = ex.Message
        End Try
    End Function

    Public Shared Function ResetearBaseDatosCliente(ByVal Sesion As ICommandCallSession, ByVal Header As CmdBdpParamHeader) As String

        ' Sends only the header fields; the outcome is read from CadenaError alone.
        Dim cmd008 As New CmdDTO008_ClienteResetearBaseDatos
        Try
            'PARAMETROS
            cmd008.Marca = Header.Marca
            cmd008.Aplicacion = Header.Aplicacion
            cmd008.Empresa = Header.Empresa
            'LLAMADA
            Sesion.Invoke(cmd008)
            If (cmd008.CadenaError <> "") Then
                Return cmd008.CadenaError
            End If
        Catch ex As Exception
            Return ex.Message
        End Try
        Return ""
    End Function

#End Region

End Class


''' <summary>
'''ENVIO SINCRONIZACION: TRANSFERENCIA <--- FICHEROS
''' </summary>
Public Class CmdDTO001_ClienteEnviar
    Implements ICommandDTO

#Region "PARAMETROS DE ENTRADA"

    ''' <summary>
    ''' Marca, Aplicacion and Empresa are copied from a CmdBdpParamHeader by the callers.
    ''' </summary>
    Public Marca As String
    Public Aplicacion As String
    Public Empresa As Integer

    ''' <summary>
    ''' Selects the step; one object carries IniciarEnvio, then either FinalizarOk or
    ''' CancelarProceso.
    ''' </summary>
    Public Accion As TipoAccion
    Public Terminal As Integer
    Public FechaPublicacion As Date
    Public VersionDatos As Integer
    Public ID_UsuarioCliente As String

#End Region

#Region "PARAMETROS DE SALIDA"

    Public CadenaError As String
    ''' <summary>
    ''' Filled only by the reply to IniciarEnvio; Enviar refuses to continue when it is empty.
    ''' </summary>
    Public UploadFolder As String 'CARPETA DONDE HAY QUE SUBIR LO FICHEROS

#End Region

    ''' <summary>
    ''' Sent as an integer via CInt, so IniciarEnvio=0, CancelarProceso=1 and FinalizarOk=2;
    ''' reordering the members changes what the other end receives.
    ''' </summary>
    Public Enum TipoAccion
        IniciarEnvio
        CancelarProceso
        FinalizarOk
    End Enum

#Region "ICommandDTO"

    ''' <summary>
    ''' Command number identifying this type; the others here return 2 and 105, matching the numbers
    ''' in their class names.
    ''' </summary>
    Public Function Index() As Integer Implements ICommandDTO.Index
        Return 1
    End Function

    ''' <summary>
    ''' Stores the message with the same prefix Enviar uses for exceptions, so callers see it
    ''' through the usual CadenaError check.
    ''' </summary>
    Public Sub onException(ByVal msg As String) Implements ICommandDTO.onException
        CadenaError = "EXCEPCIÓN: " & msg
    End Sub

    ''' <summary>
    ''' Left empty on this side, so receiving this command does nothing here.
    ''' </summary>
    Public Overridable Sub Execute(ByVal ComandosDeSesion As Dictionary(Of Integer, ICommandDTO), ByRef ForzarCierreConexion As Boolean) Implements ICommandDTO.Execute
        'EJECUTAR ---CLIENTE---
    End Sub

    Public Overridable Sub onSessionClosed() Implements ICommandDTO.onSessionClosed
        'ON SESSION CLOSED - SERVER SIDE
    End Sub

    ''' <summary>
    ''' Eight entries in the order Marca, Aplicacion, Empresa, Accion, FechaPublicacion,
    ''' VersionDatos, ID_UsuarioCliente, Terminal; Terminal comes last although it is declared
    ''' second, and DeserializeRequest reads indices 0 to 7 in this same order.
    ''' </summary>
    Public Function SerializeRequest() As List(Of Byte()) Implements ICommandDTO.SerializeRequest
        Dim array As New List(Of Byte())
        array.Add(BitConverterStringSafe.GetBytes(Marca))
        array.Add(BitConverterStringSafe.GetBytes(Aplicacion))
        array.Add(BitConverterLittleEndianSafe.GetBytes(Empresa))
        array.Add(BitConverterLittleEndianSafe.GetBytes(CInt(Accion)))
        array.Add(BitConverterLittleEndianSafe.GetBytes(FechaPublicacion))
        array.Add(BitConverterLittleEndianSafe.GetBytes(VersionDatos))
        array.Add(BitConverterStringSafe.GetBytes(ID_UsuarioCliente))
        array.Add(BitConverterLittleEndianSafe.GetBytes(Terminal))
        Return array
    End Function

    ''' <summary>
    ''' Fixed indices mean a list shorter than eight entries throws from List indexing; a new field
    ''' must be appended at the same position here and in SerializeRequest.
    ''' </summary>
    Public Sub DeserializeRequest(ByVal values As List(Of Byte())) Implements ICommandDTO.DeserializeRequest
        Marca = BitConverterStringSafe.GetString(values(0))
        Aplicacion = BitConverterStringSafe.GetString(values(1))
        Empresa = BitConverterLittleEndianSafe.toInt32(values(2), 0)
        Accion = CType(BitConverterLittleEndianSafe.toInt32(values(3), 0), TipoAccion)
        FechaPublicacion = BitConverterLittleEndianSafe.toDatetime(values(4), 0)
        VersionDatos = BitConverterLittleEndianSafe.toInt32(values(5), 0)
        ID_UsuarioCliente = BitConverterStringSafe.GetString(values(6))
        Terminal = BitConverterLittleEndianSafe.toInt32(values(7), 0)
    End Sub

    ''' <summary>
    ''' Two entries, CadenaError then UploadFolder, read back by index in DeserializeResult.
    ''' </summary>
    Public Function SerializeResult() As List(Of Byte()) Implements ICommandDTO.SerializeResult
        Dim array As New List(Of Byte())
        array.Add(BitConverterStringSafe.GetBytes(CadenaError))
        array.Add(BitConverterStringSafe.GetBytes(UploadFolder))
        Return array
    End Function

    Public Sub DeserializeResult(ByVal values As List(Of Byte())) Implements ICommandDTO.DeserializeResult
        CadenaError = BitConverterStringSafe.GetString(values(0))
        UploadFolder = BitConverterStringSafe.GetString(values(1))
    End Sub

#End Region

End Class

Public Class CmdDTO002_ClienteListaPublicaciones
    Implements ICommandDTO

#Region "PARAMETROS DE ENTRADA"

    Public Marca As String
    Public Aplicacion As String
    Public Empresa As Integer

#End Region

#Region "PARAMETROS DE SALIDA"

    Public CadenaError As String
    ''' <summary>
    ''' Created with the object, so it is never Nothing before a reply; DeserializeResult clears and
    ''' refills this same instance.
    ''' </summary>
    Public ListaPublicaciones As New List(Of BD_Publicacion)

#End Region

#Region "ICommandDTO"

    Public Function Index() As Integer Implements ICommandDTO.Index
        Return 2
    End Function

    Public Sub onException(ByVal msg As String) Implements ICommandDTO.onException
        CadenaError = "EXCEPCIÓN: " & msg
    End Sub

    Public Overridable Sub Execute(ByVal ComandosDeSesion As Dictionary(Of Integer, ICommandDTO), ByRef ForzarCierreConexion As Boolean) Implements ICommandDTO.Execute
        'EJECUTAR ---CLIENTE---
    End Sub

    Public Overridable Sub onSessionClosed() Implements ICommandDTO.onSessionClosed
        'ON SESSION CLOSED - SERVER SIDE
    End Sub

    Public Function SerializeRequest() As List(Of Byte()) Implements ICommandDTO.SerializeRequest
        Dim array As New List(Of Byte())
        array.Add(BitConverterStringSafe.GetBytes(Marca))
        array.Add(BitConverterStringSafe.GetBytes(Aplicacion))
        array.Add(BitConverterLittleEndianSafe.GetBytes(Empresa))
        Return array
    End Function

    Public Sub DeserializeRequest(ByVal values As List(Of Byte())) Implements ICommandDTO.DeserializeRequest
        Marca = BitConverterStringSafe.GetString(values(0))
        Aplicacion = BitConverterStringSafe.GetString(values(1))
        Empresa = BitConverterLittleEndianSafe.toInt32(values(2), 0)
    End Sub

    ''' <summary>
    ''' Two levels of framing: each publication's field list is framed into one array, and those
    ''' arrays are framed again into entry 1. For example, three publications give a two-entry
    ''' result whose second entry unframes into three arrays.
    ''' </summary>
    Public Function SerializeResult() As List(Of Byte()) Implements ICommandDTO.SerializeResult
        Dim array As New List(Of Byte())
        array.Add(BitConverterStringSafe.GetBytes(CadenaError))

        'LISTA DE PUBLICACIONES
        Dim Publicaciones As New List(Of Byte())
        For Each p In ListaPublicaciones
            Publicaciones.Add(StreamByteFraming.ListOfBytesSerialize(p.Serialize()))
        Next
        array.Add(StreamByteFraming.ListOfBytesSerialize(Publicaciones))

        Return array
    End Function

    Public Sub DeserializeResult(ByVal values As List(Of Byte())) Implements ICommandDTO.DeserializeResult
        CadenaError = BitConverterStringSafe.GetString(values(0))

        'OBTENER LISTA DE PUBLICACIONES
        ListaPublicaciones.Clear()

        ' Reverses SerializeResult: each inner array is unframed into one publication's field
        ' list, so an empty framed list leaves ListaPublicaciones empty.
        For Each o In StreamByteFraming.ListOfBytesDeserialize(values(1))
            Dim Pub As New BD_Publicacion
            Pub.DeserializeRequest(StreamByteFraming.ListOfBytesDeserialize(o))
            ListaPublicaciones.Add(Pub)
        Next

    End Sub
#End Region

End Class

Public Class BD_SyncTerminal_InfoPublicacion
    Public Property Tipo As String
    Public Property GUID As String
    Public Property FechaPublicacion As Date
    ''' <summary>
    ''' MemberwiseClone copies the three property values; they are strings and a Date, so
    ''' reassigning a property on the copy does not change the original.
    ''' </summary>
    Public Function ClonadoSuperficial() As BD_SyncTerminal_InfoPublicacion
        Return DirectCast(Me.MemberwiseClone(), BD_SyncTerminal_InfoPublicacion)
    End Function

#Region "SERIALIZACIÓN"

    ''' <summary>
    ''' Three entries in the order Tipo, GUID, FechaPublicacion; Deserialize reads them back at
    ''' indices 0, 1 and 2.
    ''' </summary>
    Public Function Serialize() As List(Of Byte())
        Dim array As New List(Of Byte())
        array.Add(BitConverterStringSafe.GetBytes(Tipo))
        array.Add(BitConverterStringSafe.GetBytes(GUID))
        array.Add(BitConverterLittleEndianSafe.GetBytes(FechaPublicacion))
        Return array
    End Function

    Public Sub Deserialize(ByVal values As List(Of Byte()))
        Tipo = BitConverterStringSafe.GetString(values(0))
        GUID = BitConverterStringSafe.GetString(values(1))
        FechaPublicacion = BitConverterLittleEndianSafe.toDatetime(values(2), 0)
    End Sub

#End Region

End Class

''' <summary>
''' INFORMACION AGENTE SINCRONIZACIÓN -> ACCESO ---
''' </summary>
Public Class CmdInfoAgenteSincronizacion

    ''' <summary>
    ''' The outputs are reset to 0, 0 and "" before the call, so on an error reply they hold those
    ''' values; there is no Try, so an exception from Invoke reaches the caller.
    ''' </summary>
    Public Shared Function GetVersion(ByVal Sesion As ICommandCallSession, ByRef Version As Integer, ByRef Subversion As Integer, ByRef Revision As String) As String
        Dim cmd105 As New CmdDTO105_InfoAgenteSincronizacion
        Version = 0
        Subversion = 0
        Revision = ""

        ' The text sent here is what selects the version query in the request.
        cmd105.Comando = "Version"
        Sesion.Invoke(cmd105)

        If (cmd105.CadenaError <> "") Then
            Return cmd105.CadenaError
        Else
            Version = cmd105.Version
            Subversion = cmd105.Subversion
            Revision = cmd105.Revision
            Return ""
        End If

    End Function

End Class

''' <summary>
''' REALIZAR RETO CIFRADO ---
''' </summary>
Public Class CmdAccessControl

    ''' <summary>
    ''' Two rounds on one object: the first, with an empty Comando, obtains CadenaReto; the token is
    ''' joined to the decrypted challenge, encrypted and sent back as Comando. An empty CadenaError
    ''' on the second reply means access was granted, and exceptions from Invoke propagate.
    ''' </summary>
    Public Shared Function CheckAccess(ByVal Sesion As ICommandCallSession, ByVal TokenAcceso As String) As String
        Dim CmdAC As New CmdDTO104_AccessControl

        CmdAC.Comando = ""
        Sesion.Invoke(CmdAC)

        If (CmdAC.CadenaError <> "") Then
            Return CmdAC.CadenaError
        Else
            'DESENCRIPTAR RETO
            Dim SinReto As String = EncriptadoSincronizacion.DesencriptaCadena(CmdAC.CadenaReto)

            'COMPROBAR TOKEN
            Dim ConToken As String = TokenAcceso & SinReto
            Dim ConRetoEncriptado As String = EncriptadoSincronizacion.EncriptaCadena(ConToken)

            'ENVIAR PALABRA --- TOKEN----
            CmdAC.Comando = ConRetoEncriptado
            Sesion.Invoke(CmdAC)

            If (CmdAC.CadenaError <> "") Then
                Return CmdAC.CadenaError
            Else
                Return ""
            End If
        End If

    End Function

End Class

''' <summary>
''' Holds the three key fields that every caller in CmdAgenteClienteCaller copies into its command
''' object.
''' </summary>
Public Class CmdBdpParamHeader

    Public Marca As String
    Public Aplicacion As String
    Public Empresa As Integer

    Public Sub New(ByVal Marca As String, ByVal Aplicacion As String, ByVal Empresa As Integer)
        Me.Marca = Marca
        Me.Aplicacion = Aplicacion
        Me.Empresa = Empresa
    End Sub
End Class

Public Class CmdBdpParamHeaderSets
    ''' <summary>
    ''' Keyed by the formatted text from CreateStringKey, so each Marca, Aplicacion and Empresa
    ''' combination is stored once.
    ''' </summary>
    Private Diccionario As New Dictionary(Of String, CmdBdpParamHeader)

    Public Sub Add(ByVal Marca As String, ByVal Aplicacion As String, ByVal Empresa As Integer)
        Dim Key As String = CreateStringKey(Marca, Aplicacion, Empresa)
        ' A duplicate Add is silently ignored and keeps the first header object.
        If Diccionario.ContainsKey(Key) = False Then
            Diccionario.Add(Key, New CmdBdpParamHeader(Marca, Aplicacion, Empresa))
        End If
    End Sub

    Private Function CreateStringKey(ByVal Marca As String, ByVal Aplicacion As String, ByVal Empresa As Integer) As String
        ' The brackets keep fields apart: ("AB","",3) gives "[AB][][3]" and ("A","B",3) gives
        ' "[A][B][3]", so these stay distinct keys; a Marca of Nothing formats as empty.
        Return String.Format("[{0}][{1}][{2}]", Marca, Aplicacion, Empresa.ToString)
    End Function

    ''' <summary>
    ''' Yields the stored headers in the dictionary's enumeration order, which is not specified.
    ''' </summary>
    Public Iterator Function GetIterator() As IEnumerable(Of CmdBdpParamHeader)
        For Each entry As KeyValuePair(Of String, CmdBdpParamHeader) In Diccionario
            Yield entry.Value
        Next
    End Function


End Class

#End Region


#Region "COMANDOS 100"

''' <summary>
''' SOLICITAR INFORMACION DE ---AGENTE SINCRONIZACIÓN---
''' </summary>
Public Class CmdDTO105_InfoAgenteSincronizacion
    Implements ICommandDTO

#Region "PARAMETROS DE ENTRADA"

    ''' <summary>
    ''' GetVersion sends "Version" here.
    ''' </summary>
    Public Comando As String

#End Region

#Region "PARAMETROS DE SALIDA"

    Public CadenaError As String
    Public Version As Integer
    Public Subversion As Integer
    Public Revision As String

#End Region

#Region "ICommandDTO"

    ''' <summary>
    ''' Command number for this type, kept apart from the 1 and 2 used by the transfer commands.
    ''' </summary>
    Public Function Index() As Integer Implements ICommandDTO.Index
        Return 105
    End Function

    Public Sub onException(ByVal msg As String) Implements ICommandDTO.onException
        CadenaError = "EXCEPCIÓN: " & msg
    End Sub

    Public Overridable Sub Execute(ByVal ComandosDeSesion As Dictionary(Of Integer, ICommandDTO), ByRef ForzarCierreConexion As Boolean) Implements ICommandDTO.Execute
        'EJECUTAR ---CLIENTE---
    End Sub

    Public Overridable Sub onSessionClosed() Implements ICommandDTO.onSessionClosed
        'ON SESSION CLOSED - SERVER SIDE
    End Sub

    Public Function SerializeRequest() As List(Of Byte()) Implements ICommandDTO.SerializeRequest
        Dim array As New List(Of Byte())
        array.Add(BitConverterStringSafe.GetBytes(Comando))
        Return array
    End Function

    Public Sub DeserializeRequest(ByVal values As List(Of Byte())) Implements ICommandDTO.DeserializeRequest
        Comando = BitConverterStringSafe.GetString(values(0))
    End Sub

    ''' <summary>
    ''' Four entries, CadenaError, Version, Subversion, Revision, which DeserializeResult reads back
    ''' at indices 0 to 3.
    ''' </summary>
    Public Function SerializeResult() As List(Of Byte()) Implements ICommandDTO.SerializeResult
        Dim array As New List(Of Byte())
        array.Add(BitConverterStringSafe.GetBytes(CadenaError))
        array.Add(BitConverterLittleEndianSafe.GetBytes(Version))
        array.Add(BitConverterLittleEndianSafe.GetBytes(Subversion))
        array.Add(BitConverterStringSafe.GetBytes(Revision))
        Return array
    End Function

    Public Sub DeserializeResult(ByVal values As List(Of Byte())) Implements ICommandDTO.DeserializeResult
        CadenaError = BitConverterStringSafe.GetString(values(0))
        Version = BitConverterLittleEndianSafe.toInt32(values(1), 0)
        Subversion = BitConverterLittleEndianSafe.toInt32(values(2), 0)
        Revision = BitConverterStringSafe.GetString(values(3))

    End Sub

#End Region

End Class


#End Region
