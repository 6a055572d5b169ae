' Drives a central server through a command session: each public Shared function fills one command
' DTO with the Marca/Aplicacion/Empresa header, calls Sesion.Invoke, and turns the DTO's
' CadenaError or a caught exception into a returned string, where an empty string means success.
' Publishing and the sales download take several steps: a first Invoke returns a server folder,
' then files move one by one through CmdFileCaller. For publishing, a final Invoke on the same DTO
' instance either confirms or cancels. The DTO classes below write their fields into ordered lists
' of byte arrays for the request and the result, and read them back by the same positions.
Imports System.Collections.ObjectModel
Imports LiteDB

''' <summary>
''' Herramienta interna de pruebas
'''  - Actúa como un cliente automático con ID_UsuarioCentral
'''    permitiendo publicar y descargar versiones de la central
'''    en cualquier estado (Procesada/Pendiente).
'''  - NO ANIMADA -> Actúa sobre las tablas base para permitir
'''    restaurar bandejas a fechas pasadas para pruebas.
'''
'''  - Llamar a estas funciones desde el cliente LOCAL
'''    en Mantenimiento CDP desde WorkOrder 1175-1178
''' </summary>
Public Class CmdAgenteCentralCaller
    ''' <summary>
    ''' Sólo instaladores especiales y modo pruebas interno
    ''' </summary>
    Public Enum TipoPublicacion
        ''' <summary>
        ''' Plantilla is 3 here but 4 in CmdDTO001_CentralPublicar.TipoPublicacion, so values of the
        ''' two enums cannot be converted into one another by number.
        ''' </summary>
        Plantilla = 3
    End Enum


    ''' <summary>
    ''' Pruebas internas
    ''' 
    ''' Aquí vamos a actuar como un agente central, es decir, comunicar con
    ''' el sevidor y actuar directamente sobre la central.
    ''' </summary>
    ''' <param name="Sesion"></param>
    ''' <param name="DirectorioEnvioLocal">(EnvioCdp_Definitivo)(EnvioCdp_Parcial\IdEnvio)</param>
    ''' <returns></returns>
    Public Shared Function Publicar(ByVal Sesion As ICommandCallSession, ByVal Header As CmdBdpParamHeader, ByVal DirectorioEnvioLocal As String,
                                    ByVal FechaPublicacion As Date, ByVal VersionDatos As Integer, ByVal ID_AgenteCentral As String,
                                    ByVal Descripcion As String, ByVal EsAFuturo As Boolean, ByVal AccionParam As String) As String

        ' This check runs before any server contact, so a missing folder never opens a publication
        ' that would then need cancelling.
        If String.IsNullOrEmpty(DirectorioEnvioLocal) OrElse My.Computer.FileSystem.DirectoryExists(DirectorioEnvioLocal) = False Then
            Return "ERROR: NO EXISTE EL DIRECTORIO DE ENVÍO LOCAL"
        End If

        ' Iniciar publicación con el servidor central
        Dim cmdUploadFile As New CmdDTO001_CentralPublicar
        ' cmdUploadFile is declared outside the Try so the Catch can reuse the same instance, with
        ' all its fields, to send the cancel.
        Try

            cmdUploadFile.Marca = Header.Marca
            cmdUploadFile.Aplicacion = Header.Aplicacion
            cmdUploadFile.Empresa = Header.Empresa
            cmdUploadFile.FechaPublicacion = FechaPublicacion
            cmdUploadFile.VersionDatos = VersionDatos
            cmdUploadFile.ID_UsuarioCentral = ID_AgenteCentral
            cmdUploadFile.Descripcion = Descripcion
            cmdUploadFile.EsAFuturo = EsAFuturo
            cmdUploadFile.AccionParam = AccionParam
            ' Accion is the only field that changes between the Invoke calls on this object; the
            ' header, date, version and texts set here travel with the start, the finish and any
            ' cancel.
            cmdUploadFile.Accion = CmdDTO001_CentralPublicar.TipoAccion.IniciarPublicacionConfig
            Sesion.Invoke(cmdUploadFile)
            ' A non-empty CadenaError after the start means no publication was opened, so this
            ' exit returns without cancelling.
            If cmdUploadFile.CadenaError <> "" Then
                Return cmdUploadFile.CadenaError
            End If
            ' UploadFolder comes from the server's result; without it there is no upload target,
            ' and the code returns here without sending a cancel.
            If String.IsNullOrEmpty(cmdUploadFile.UploadFolder) Then
                Return "ERROR: CARPETA DE SUBIDA NO ESPECIFICADA"
            End If

            ' SearchAllSubDirectories includes files in nested folders; an empty folder yields
            ' zero files, so the loop is skipped and FinalizarOk is still sent.
            Dim fles As ReadOnlyCollection(Of String) = My.Computer.FileSystem.GetFiles(DirectorioEnvioLocal, FileIO.SearchOption.SearchAllSubDirectories)

            ' Subir todos los ficheros
            For Each fle As String In fles

                ' The RelativePath returned by RemoveBaseDirectory is joined under the
                ' server-given UploadFolder with CombinePath to build each upload target.
                Dim RelativePath As String = FileSystemUtils.RemoveBaseDirectory(fle, DirectorioEnvioLocal)
                Dim UploadPath As String = My.Computer.FileSystem.CombinePath(cmdUploadFile.UploadFolder, RelativePath)

                Dim res As String = CmdFileCaller.UploadFile(Sesion, fle, UploadPath)
                ' Uploads stop at the first non-empty result, and the publication is cancelled
                ' before returning so the server can drop the partial set.
                If res <> "" Then
                    CancelarPublicacion(Sesion, cmdUploadFile)
                    Return res
                End If
            Next

            ' Finalizar Ok
            cmdUploadFile.Accion = CmdDTO001_CentralPublicar.TipoAccion.FinalizarOk
            ' This is reached only after every file was uploaded without error.
            Sesion.Invoke(cmdUploadFile)
            ' If the server rejects the finish, a cancel follows so the publication is not left
            ' open.
            If cmdUploadFile.CadenaError <> "" Then
                CancelarPublicacion(Sesion, cmdUploadFile)
                Return cmdUploadFile.CadenaError
            End If

            ' TODO OK
            Return ""

        Catch ex As Exception
            ' This runs for an exception thrown at any step inside the Try, including before the
            ' start Invoke; the returned text carries the EXCEPCIÓN prefix.
            CancelarPublicacion(Sesion, cmdUploadFile)
            Return "EXCEPCIÓN: " & ex.Message
        End Try

    End Function

    ''' <summary>
    ''' Sends CancelarProceso on the DTO already used for the start, so the server receives the same
    ''' identifying fields; any exception here is swallowed so the caller still gets the original
    ''' error.
    ''' </summary>
    Private Shared Sub CancelarPublicacion(Sesion As ICommandCallSession, cmdUploadFile As CmdDTO001_CentralPublicar)
        Try
            cmdUploadFile.Accion = CmdDTO001_CentralPublicar.TipoAccion.CancelarProceso
            Sesion.Invoke(cmdUploadFile)
        Catch ex As Exception
            ' Ignorar'
        End Try
    End Sub

    ''' <summary>
    ''' On failure the function returns the empty list created at entry, and CadenaError holds the
    ''' reason. An empty list with an empty CadenaError is a normal success, so callers must test
    ''' CadenaError, not the list.
    ''' </summary>
    Public Shared Function ListaPublicaciones(ByVal Sesion As ICommandCallSession, ByVal Header As CmdBdpParamHeader,
                                              ByRef CadenaError As String) As List(Of BD_Publicacion)
        Dim Lista As New List(Of BD_Publicacion)()
        Dim cmdLista As New CmdDTO002_CentralListaPublicaciones
        Try
            ' CadenaError is ByRef and is reset first so a value left from an earlier call is
            ' never reported.
            CadenaError = ""
            cmdLista.Marca = Header.Marca
            cmdLista.Aplicacion = Header.Aplicacion
            cmdLista.Empresa = Header.Empresa
            Sesion.Invoke(cmdLista)
            If cmdLista.CadenaError <> "" Then
                CadenaError = cmdLista.CadenaError
                Return Lista
            End If
            ' TODO OK
            Lista = cmdLista.ListaPublicaciones
        Catch ex As Exception
            ' An exception is reported as its bare message, without prefix, and the list returned
            ' is still the one created at entry.
            CadenaError = ex.Message
        End Try
        Return Lista
    End Function

    ''' <summary>
    ''' Follows the same pattern as ListaPublicaciones but uses CmdDTO004_ClienteListaEnvios; on any
    ''' error the empty list from entry is returned and CadenaError gives the reason.
    ''' </summary>
    Public Shared Function ListaEnviosDisponibles(ByVal Sesion As ICommandCallSession, ByVal Header As CmdBdpParamHeader,
                                              ByRef CadenaError As String) As List(Of BD_Envio)
        Dim List_BD_Envio As New List(Of BD_Envio)()
        Dim cmdLista As New CmdDTO004_ClienteListaEnvios
        Try
            CadenaError = ""
            cmdLista.Marca = Header.Marca
            cmdLista.Aplicacion = Header.Aplicacion
            cmdLista.Empresa = Header.Empresa
            Sesion.Invoke(cmdLista)
            If cmdLista.CadenaError <> "" Then
                CadenaError = cmdLista.CadenaError
                Return List_BD_Envio
            End If
            ' TODO OK
            List_BD_Envio = cmdLista.ListaEnvios
        Catch ex As Exception
            CadenaError = ex.Message
        End Try
        Return List_BD_Envio
    End Function

    ''' <summary>
    ''' First half of the sales exchange: IniciarDescarga sends the database id, version and user,
    ''' the server answers with DownloadFolder and ListaDescargas, and each listed file is fetched
    ''' into DirectorioDescarga. Confirmation is a separate call to IxverenrEnvioVentas_FinalizarOK.
    ''' </summary>
    Public Shared Function IxverenrEnvioVentas_Descargar(ByVal Sesion As ICommandCallSession, ByVal Header As CmdBdpParamHeader,
                                                         ByVal VersionDatos As Integer, ByVal ID_UsuarioCliente As String,
                                                         ByVal Id_BaseDatos As Integer, ByVal DirectorioDescarga As String,
                                                         Optional ByVal MaxLengthTransferencia As Integer = 65535) As String
        Dim cmdInt As New CmdDTO005_CentralIxverenrVentas
        Try
            cmdInt.Marca = Header.Marca
            cmdInt.Aplicacion = Header.Aplicacion
            cmdInt.Empresa = Header.Empresa
            cmdInt.Accion = CmdDTO005_CentralIxverenrVentas.TipoAccion.IniciarDescarga
            cmdInt.IdBaseDatos = Id_BaseDatos
            cmdInt.VersionDatos = VersionDatos
            ' ID_UsuarioCliente is sent in the field named ID_UsuarioCentral.
            cmdInt.ID_UsuarioCentral = ID_UsuarioCliente
            Sesion.Invoke(cmdInt)
            If cmdInt.CadenaError <> "" Then
                Return cmdInt.CadenaError
            End If
            ' Without DownloadFolder the remote paths have no base to be mapped from, so nothing
            ' is downloaded.
            If String.IsNullOrEmpty(cmdInt.DownloadFolder) Then
                Return "ERROR: CARPETA DE DESCARGA NO ESPECIFICADA"
            End If

            For Each fle As String In cmdInt.ListaDescargas
                ' Each remote path is passed with DownloadFolder as the old base and
                ' DirectorioDescarga as the new one, the same way DescargarPublicacion maps
                ' CarpetaPublicacionRemota onto CarpetaPublicacionLocal.
                Dim DownloadPath As String = FileSystemUtils.RedirectFilePath(fle, cmdInt.DownloadFolder, DirectorioDescarga)
                ' Each file is requested with the transfer size given by MaxLengthTransferencia.
                Dim res As String = CmdFileCaller.DownloadFile(Sesion, fle, DownloadPath, MaxLengthTransferencia)
                ' The loop stops at the first failed file; files already written stay in
                ' DirectorioDescarga and no cancel is sent to the server.
                If res <> "" Then
                    Return "ERROR DESCARGANDO FICHERO: " & res
                End If
            Next
        Catch ex As Exception
            Return "EXCEPCIÓN DESCARGANDO FICHEROS: " & ex.Message
        End Try
        Return ""
    End Function

    ''' <summary>
    ''' Second half of the sales exchange, sending FinalizarOk on a fresh
    ''' CmdDTO005_CentralIxverenrVentas with only the header, id, version and user set.
    ''' </summary>
    Public Shared Function IxverenrEnvioVentas_FinalizarOK(ByVal Sesion As ICommandCallSession, ByVal Header As CmdBdpParamHeader,
                                                           ByVal VersionDatos As Integer, ByVal ID_UsuarioCliente As String,
                                                           ByVal Id_Publicacion As Integer) As String
        Dim cmdInt As New CmdDTO005_CentralIxverenrVentas
        Try
            cmdInt.Marca = Header.Marca
            cmdInt.Aplicacion = Header.Aplicacion
            cmdInt.Empresa = Header.Empresa
            cmdInt.Accion = CmdDTO005_CentralIxverenrVentas.TipoAccion.FinalizarOk
            ' Id_Publicacion travels in the IdBaseDatos field, the same field the download step
            ' fills with Id_BaseDatos.
            cmdInt.IdBaseDatos = Id_Publicacion
            cmdInt.VersionDatos = VersionDatos
            cmdInt.ID_UsuarioCentral = ID_UsuarioCliente
            Sesion.Invoke(cmdInt)
            If cmdInt.CadenaError <> "" Then
                Return cmdInt.CadenaError
            End If

        Catch ex As Exception
            Return "EXCEPCIÓN: " & ex.Message
        End Try
        Return ""
    End Function

    ''' <summary>
    ''' Asks the server to delete one publication by IdPublicacion; errors come back either as the
    ''' server's CadenaError or as a bare exception message.
    ''' </summary>
    Public Shared Function BorrarPublicacion(ByVal Sesion As ICommandCallSession, ByVal Header As CmdBdpParamHeader,
                                       ByVal IdPublicacion As Integer) As String
        Dim cmd As New CmdDTO003_CentralBorrarPublicacion
        Try
            cmd.Marca = Header.Marca
            cmd.Aplicacion = Header.Aplicacion
            cmd.Empresa = Header.Empresa
            cmd.IdPublicacion = IdPublicacion

            Sesion.Invoke(cmd)
            If cmd.CadenaError <> "" Then
                Return cmd.CadenaError
            End If
            ' TODO OK
            Return ""
        Catch ex As Exception
            Return ex.Message
        End Try
    End Function

    ''' <summary>
    ''' Unlike the other calls, this DTO carries no Marca/Aplicacion/Empresa and is given only
    ''' CarpetaPublicacionRemota. The local folder is cleared before downloading and cleared again
    ''' on any failure.
    ''' </summary>
    Public Shared Function DescargarPublicacion(ByVal Sesion As ICommandCallSession, ByVal CarpetaPublicacionRemota As String, ByVal CarpetaPublicacionLocal As String) As String
        Dim cmdDescargarPublicacion As New CmdDTO006_CentralPreparaDescargaPublicacion

        ' This check comes first because the next step deletes CarpetaPublicacionLocal and its
        ' subfolders.
        If Not FileSystemUtils.IsSafeDirectory(CarpetaPublicacionLocal) Then
            Return "DIRECTORIO INCORRECTO"
        End If

        Try
            ' Clearing first keeps files from an earlier download from mixing with this one.
            FileSystemUtils.BorrarCarpetaySubcarpetas(CarpetaPublicacionLocal)

            cmdDescargarPublicacion.CarpetaPublicacion = CarpetaPublicacionRemota
            Sesion.Invoke(cmdDescargarPublicacion)
            If cmdDescargarPublicacion.CadenaError <> "" Then
                Return cmdDescargarPublicacion.CadenaError
            End If

            For Each fle As String In cmdDescargarPublicacion.ListaDescargas
                ' Remote paths are rebased from CarpetaPublicacionRemota onto
                ' CarpetaPublicacionLocal; the transfer size is fixed here instead of being taken
                ' as a parameter.
                Dim LocalPath As String = FileSystemUtils.RedirectFilePath(fle, CarpetaPublicacionRemota, CarpetaPublicacionLocal)
                Dim res As String = CmdFileCaller.DownloadFile(Sesion, fle, LocalPath, 65535)
                ' A single failed file discards everything downloaded so far before its error is
                ' returned.
                If res <> "" Then
                    FileSystemUtils.BorrarCarpetaySubcarpetas(CarpetaPublicacionLocal)
                    Return res
                End If
            Next

        Catch ex As Exception
            ' Borrar todo lo que se pueda
            FileSystemUtils.BorrarCarpetaySubcarpetas(CarpetaPublicacionLocal)
            ' Uses the same EXCEPCIÓN prefix as Publicar, after the local folder has been cleared.
            Return "EXCEPCIÓN: " & ex.Message
        End Try
        Return ""
    End Function


    ''' <summary>
    ''' Makes one Invoke with only the header and reports either the server's CadenaError or the
    ''' exception message.
    ''' </summary>
    Public Shared Function NormalizarLimpiarPublicaciones(ByVal Sesion As ICommandCallSession, ByVal Header As CmdBdpParamHeader) As String
        Dim cmd As New CmdDTO008_CentralNormalizaLimpiaPublicaciones
        Try
            cmd.Marca = Header.Marca
            cmd.Aplicacion = Header.Aplicacion
            cmd.Empresa = Header.Empresa
            Sesion.Invoke(cmd)
            If cmd.CadenaError <> "" Then
                Return cmd.CadenaError
            End If
            ' TODO OK
            Return ""
        Catch ex As Exception
            Return ex.Message
        End Try
    End Function

    ''' <summary>
    ''' Has the same single-Invoke shape as NormalizarLimpiarPublicaciones, using
    ''' CmdDTO009_CentralResetearBaseDatos.
    ''' </summary>
    Public Shared Function ResetearBaseDatosCentral(ByVal Sesion As ICommandCallSession, ByVal Header As CmdBdpParamHeader) As String
        Dim cmd As New CmdDTO009_CentralResetearBaseDatos
        Try
            cmd.Marca = Header.Marca
            cmd.Aplicacion = Header.Aplicacion
            cmd.Empresa = Header.Empresa
            Sesion.Invoke(cmd)
            If cmd.CadenaError <> "" Then
                Return cmd.CadenaError
            End If
        Catch ex As Exception
            Return ex.Message
        End Try
        Return ""
    End Function

End Class

''' <summary>
''' A list request: the header goes out, and CadenaError plus the publication list come back.
''' </summary>
Public Class CmdDTO002_CentralListaPublicaciones
    Implements ICommandDTO

    Public Marca As String
    Public Aplicacion As String
    Public Empresa As Integer

    Public CadenaError As String
    ''' <summary>
    ''' Created non-null so DeserializeResult can Clear and Add without a null check.
    ''' </summary>
    Public ListaPublicaciones As New List(Of BD_Publicacion)

    ''' <summary>
    ''' Each DTO in this file returns a different fixed Index: 1, 2, 7, 8 and 9.
    ''' </summary>
    Public Function Index() As Integer Implements ICommandDTO.Index
        Return 2
    End Function
    ''' <summary>
    ''' Puts the message into CadenaError with the EXCEPCIÓN prefix, so a reported exception reaches
    ''' callers through the same field they already test.
    ''' </summary>
    Public Sub onException(ByVal msg As String) Implements ICommandDTO.onException
        CadenaError = "EXCEPCIÓN: " & msg
    End Sub
    ''' <summary>
    ''' Empty and Overridable; this class does nothing in Execute and leaves any behaviour to a
    ''' derived class.
    ''' </summary>
    Public Overridable Sub Execute(ByVal ComandosDeSesion As Dictionary(Of Integer, ICommandDTO), ByRef ForzarCierreConexion As Boolean) Implements ICommandDTO.Execute

    End Sub
    Public Overridable Sub onSessionClosed() Implements ICommandDTO.onSessionClosed

    End Sub
    ''' <summary>
    ''' Writes three elements in fixed order: Marca, Aplicacion, then Empresa as a little-endian
    ''' Int32. DeserializeRequest reads them back at indexes 0 to 2, so both methods must change
    ''' together.
    ''' </summary>
    Public Function SerializeRequest() As List(Of Byte()) Implements ICommandDTO.SerializeRequest
        Dim bytesToSend As New List(Of Byte())
        bytesToSend.Add(BitConverterStringSafe.GetBytes(Me.Marca))
        bytesToSend.Add(BitConverterStringSafe.GetBytes(Me.Aplicacion))
        bytesToSend.Add(BitConverterLittleEndianSafe.GetBytes(Me.Empresa))
        Return bytesToSend
    End Function
    Public Sub DeserializeRequest(ByVal values As List(Of Byte())) Implements ICommandDTO.DeserializeRequest
        Me.Marca = BitConverterStringSafe.GetString(values(0))
        Me.Aplicacion = BitConverterStringSafe.GetString(values(1))
        Me.Empresa = BitConverterLittleEndianSafe.ToInt32(values(2), 0)
    End Sub

    ''' <summary>
    ''' The result is always two elements: CadenaError, then one byte array holding the whole list.
    ''' Each publication's field list is framed into one array, and those arrays are framed again,
    ''' so an empty ListaPublicaciones still yields a second element.
    ''' </summary>
    Public Function SerializeResult() As List(Of Byte()) Implements ICommandDTO.SerializeResult
        Dim bytesToSend As New List(Of Byte())
        bytesToSend.Add(BitConverterStringSafe.GetBytes(CadenaError))
        Dim ListaBytes As New List(Of Byte())
        For Each Publicacion In ListaPublicaciones
            Dim ListaByte As List(Of Byte()) = Publicacion.Serialize()
            ListaBytes.Add(StreamByteFraming.ListOfBytesSerialize(ListaByte))
        Next
        bytesToSend.Add(StreamByteFraming.ListOfBytesSerialize(ListaBytes))
        Return bytesToSend
    End Function
    Public Sub DeserializeResult(ByVal values As List(Of Byte())) Implements ICommandDTO.DeserializeResult
        CadenaError = System.Text.UTF8Encoding.UTF8.GetString(values(0))
        ' The list is cleared first so deserializing into a reused DTO does not append to an older
        ' list.
        Me.ListaPublicaciones.Clear()
        Dim ListaBytes As List(Of Byte()) = StreamByteFraming.ListOfBytesDeserialize(values(1))

        For Each bytes In ListaBytes
            ' Undoes the inner framing from SerializeResult; BD_Publicacion.DeserializeRequest
            ' reads the field list that Publicacion.Serialize produced.
            Dim ListaByte As List(Of Byte()) = StreamByteFraming.ListOfBytesDeserialize(bytes)
            Dim BD_Pub As New BD_Publicacion
            BD_Pub.DeserializeRequest(ListaByte)
            Me.ListaPublicaciones.Add(BD_Pub)
        Next
    End Sub
End Class

''' <summary>
''' Request and result for a publication. The request carries the header, action, date, version,
''' user, description, future flag and action parameter, and the result returns CadenaError and the
''' server's UploadFolder. The Shared helpers convert between TipoPublicacion and its one-letter
''' code.
''' </summary>
Public Class CmdDTO001_CentralPublicar
    Implements ICommandDTO

    Public Enum TipoPublicacion
        SinAsignar = 0  ' Latente. No utilizar
        Total = 1       ' Latente. No utilizar
        Parcial = 2     ' Latente. No utilizar
        Config = 3      ' Latente. No utilizar
        Plantilla = 4   ' Latente. No utilizar
    End Enum

    ''' <summary>
    ''' These numbers go on the wire as Int32 values, so they must match the server; declaration
    ''' order does not matter.
    ''' </summary>
    Public Enum TipoAccion
        IniciarPublicacionConfig = 4
        IniciarPublicacionTotal = 0
        IniciarPublicacionParcial = 1
        IniciarPublicacionPlantilla = 4
        CancelarProceso = 2
        FinalizarOk = 3
    End Enum

    Public Marca As String
    Public Aplicacion As String
    Public Empresa As Integer
    Public Accion As TipoAccion
    Public AccionParam As String
    Public FechaPublicacion As Date
    Public VersionDatos As Integer
    Public ID_UsuarioCentral As String
    Public Descripcion As String
    Public EsAFuturo As Boolean
    Public CadenaError As String
    Public UploadFolder As String


    Public Function Index() As Integer Implements ICommandDTO.Index
        Return 1
    End Function
    Public Sub onException(ByVal msg As String) Implements ICommandDTO.onException
        CadenaError = "EXCEPCIÓN: " & msg
    End Sub
    Public Overridable Sub Execute(ByVal ComandosDeSesion As Dictionary(Of Integer, ICommandDTO), ByRef ForzarCierreConexion As Boolean) Implements ICommandDTO.Execute

    End Sub
    Public Overridable Sub onSessionClosed() Implements ICommandDTO.onSessionClosed

    End Sub


    ''' <summary>
    ''' Writes ten elements in fixed order, which DeserializeRequest reads back at indexes 0 to 9.
    ''' EsAFuturo uses BitConverter directly, and AccionParam is the last element.
    ''' </summary>
    Public Function SerializeRequest() As List(Of Byte()) Implements ICommandDTO.SerializeRequest
        Dim bytesToSend As New List(Of Byte())
        bytesToSend.Add(BitConverterStringSafe.GetBytes(Me.Marca))
        bytesToSend.Add(BitConverterStringSafe.GetBytes(Me.Aplicacion))
        bytesToSend.Add(BitConverterLittleEndianSafe.GetBytes(Me.Empresa))
        ' Accion is sent as its numeric value and rebuilt with CType, so a number with no matching
        ' member still deserializes as that number.
        bytesToSend.Add(BitConverterLittleEndianSafe.GetBytes(CInt(Me.Accion)))
        bytesToSend.Add(BitConverterLittleEndianSafe.GetBytes(Me.FechaPublicacion))
        bytesToSend.Add(BitConverterLittleEndianSafe.GetBytes(Me.VersionDatos))
        bytesToSend.Add(BitConverterStringSafe.GetBytes(Me.ID_UsuarioCentral))
        bytesToSend.Add(BitConverterStringSafe.GetBytes(Me.Descripcion))
        bytesToSend.Add(BitConverter.GetBytes(Me.EsAFuturo))
        bytesToSend.Add(BitConverterStringSafe.GetBytes(Me.AccionParam))
        Return bytesToSend
    End Function

    Public Sub DeserializeRequest(ByVal values As List(Of Byte())) Implements ICommandDTO.DeserializeRequest
        Me.Marca = BitConverterStringSafe.GetString(values(0))
        Me.Aplicacion = BitConverterStringSafe.GetString(values(1))
        Me.Empresa = BitConverterLittleEndianSafe.ToInt32(values(2), 0)
        Me.Accion = CType(BitConverterLittleEndianSafe.ToInt32(values(3), 0), TipoAccion)
        Me.FechaPublicacion = BitConverterLittleEndianSafe.ToDatetime(values(4), 0)
        Me.VersionDatos = BitConverterLittleEndianSafe.ToInt32(values(5), 0)
        Me.ID_UsuarioCentral = BitConverterStringSafe.GetString(values(6))
        Me.Descripcion = BitConverterStringSafe.GetString(values(7))
        Me.EsAFuturo = BitConverter.ToBoolean(values(8), 0)
        Me.AccionParam = BitConverterStringSafe.GetString(values(9))
    End Sub

    ''' <summary>
    ''' Writes two elements, CadenaError then UploadFolder, which DeserializeResult reads back in
    ''' the same order.
    ''' </summary>
    Public Function SerializeResult() As List(Of Byte()) Implements ICommandDTO.SerializeResult
        Dim bytesToSend As New List(Of Byte())
        bytesToSend.Add(BitConverterStringSafe.GetBytes(CadenaError))
        bytesToSend.Add(BitConverterStringSafe.GetBytes(Me.UploadFolder))
        Return bytesToSend
    End Function

    Public Sub DeserializeResult(ByVal values As List(Of Byte())) Implements ICommandDTO.DeserializeResult
        CadenaError = BitConverterStringSafe.GetString(values(0))
        UploadFolder = BitConverterStringSafe.GetString(values(1))
    End Sub

    ''' <summary>
    ''' Solamente estándar. 
    ''' </summary>
    ''' <param name="Tipo"></param>
    ''' <param name="Param"></param>
    ''' <returns></returns>
    Public Function Convierte(Tipo As TipoPublicacion, Param As String) As String
        ' Only Plantilla uses Param, which is left-padded with zeros to at least three characters.
        ' For example, "7" gives "A007", while "1234" gives "A1234" because PadLeft never
        ' truncates. SinAsignar falls to Case Else and gives an empty string.
        Select Case Tipo
            Case TipoPublicacion.Plantilla
                Return String.Format("A{0}", Param.PadLeft(3, "0"c))
            Case TipoPublicacion.Total
                Return "T"
            Case TipoPublicacion.Parcial
                Return "P"
            Case TipoPublicacion.Config
                Return "C"
            Case Else
                Return ""
        End Select
    End Function

    ''' <summary>
    ''' Solamente estándar
    ''' </summary>
    ''' <param name="Tipo"></param>
    ''' <returns></returns>
    Public Shared Function Convierte(Tipo As String) As TipoPublicacion
        ' Nothing or an empty string maps to SinAsignar before Substring is reached.
        If Tipo Is Nothing OrElse Tipo.Length < 1 Then
            Return TipoPublicacion.SinAsignar
        End If
        ' Only the first character decides the type: "A007" gives Plantilla, "T" gives Total, and
        ' an unknown letter gives SinAsignar.
        Select Case Tipo.Substring(0, 1)
            Case "A"
                Return TipoPublicacion.Plantilla
            Case "T"
                Return TipoPublicacion.Total
            Case "P"
                Return TipoPublicacion.Parcial
            Case "C"
                Return TipoPublicacion.Config
            Case Else
                Return TipoPublicacion.SinAsignar
        End Select
    End Function
    Public Shared Function Parametro(ByVal Tipo As String) As String
        ' A code of one character or less has no parameter, so "A" returns an empty string while
        ' "A007" returns "007".
        If Tipo Is Nothing OrElse Tipo.Length <= 1 Then
            Return ""
        End If
        ' Only the A prefix carries a parameter; every other prefix returns an empty string.
        Select Case Tipo.Substring(0, 1)
            Case "A"
                Return Tipo.Substring(1)
            Case "T"
                Return ""
            Case "P"
                Return ""
            Case "C"
                Return ""
            Case Else
                Return ""
        End Select
    End Function

    ''' <summary>
    ''' Compares the whole string, not its first character, so "A" gives "Plantilla" but "A007" is
    ''' returned unchanged; any unknown code is also returned as given.
    ''' </summary>
    Public Shared Function TipoPublicacionExtendida(ByVal sTipo As String) As String

        Select Case sTipo
            Case "A"
                Return "Plantilla"
            Case "P"
                Return "Parcial"
            Case "T"
                Return "Total"
            Case "C"
                Return "Config"
            Case Else
                Return sTipo
        End Select

    End Function

End Class

''' <summary>
''' Sends only the header and receives only CadenaError; this is the DTO used by
''' ResetearBaseDatosCentral.
''' </summary>
Public Class CmdDTO009_CentralResetearBaseDatos
    Implements ICommandDTO

    Public Marca As String
    Public Aplicacion As String
    Public Empresa As Integer

    Public CadenaError As String

    Public Function Index() As Integer Implements ICommandDTO.Index
        Return 9
    End Function
    Public Sub onException(ByVal msg As String) Implements ICommandDTO.onException
        CadenaError = "EXCEPCIÓN: " & msg
    End Sub
    Public Overridable Sub Execute(ByVal ComandosDeSesion As Dictionary(Of Integer, ICommandDTO), ByRef ForzarCierreConexion As Boolean) Implements ICommandDTO.Execute

    End Sub
    Public Overridable Sub onSessionClosed() Implements ICommandDTO.onSessionClosed

    End Sub


    Public Function SerializeRequest() As List(Of Byte()) Implements ICommandDTO.SerializeRequest
        Dim bytesToSend As New List(Of Byte())
        bytesToSend.Add(BitConverterStringSafe.GetBytes(Me.Marca))
        bytesToSend.Add(BitConverterStringSafe.GetBytes(Me.Aplicacion))
        bytesToSend.Add(BitConverterLittleEndianSafe.GetBytes(Me.Empresa))
        Return bytesToSend
    End Function

    Public Sub DeserializeRequest(ByVal values As List(Of Byte())) Implements ICommandDTO.DeserializeRequest
        Me.Marca = BitConverterStringSafe.GetString(values(0))
        Me.Aplicacion = BitConverterStringSafe.GetString(values(1))
        Me.Empresa = BitConverterLittleEndianSafe.ToInt32(values(2), 0)
    End Sub

    Public Function SerializeResult() As List(Of Byte()) Implements ICommandDTO.SerializeResult
        Dim bytesToSend As New List(Of Byte())
        bytesToSend.Add(BitConverterStringSafe.GetBytes(CadenaError))
        Return bytesToSend
    End Function

    Public Sub DeserializeResult(ByVal values As List(Of Byte())) Implements ICommandDTO.DeserializeResult
        CadenaError = BitConverterStringSafe.GetString(values(0))
    End Sub

End Class

''' <summary>
''' Sends only the header and receives only CadenaError; this is the DTO used by
''' NormalizarLimpiarPublicaciones.
''' </summary>
Public Class CmdDTO008_CentralNormalizaLimpiaPublicaciones
    Implements ICommandDTO

    Public Marca As String
    Public Aplicacion As String
    Public Empresa As Integer

    Public CadenaError As String

    Public Function Index() As Integer Implements ICommandDTO.Index
        Return 8
    End Function
    Public Sub onException(ByVal msg As String) Implements ICommandDTO.onException
        CadenaError = "EXCEPCIÓN: " & msg
    End Sub
    Public Overridable Sub Execute(ByVal ComandosDeSesion As Dictionary(Of Integer, ICommandDTO), ByRef ForzarCierreConexion As Boolean) Implements ICommandDTO.Execute

    End Sub
    Public Overridable Sub onSessionClosed() Implements ICommandDTO.onSessionClosed

    End Sub


    Public Function SerializeRequest() As List(Of Byte()) Implements ICommandDTO.SerializeRequest
        Dim bytesToSend As New List(Of Byte())
        bytesToSend.Add(BitConverterStringSafe.GetBytes(Me.Marca))
        bytesToSend.Add(BitConverterStringSafe.GetBytes(Me.Aplicacion))
        bytesToSend.Add(BitConverterLittleEndianSafe.GetBytes(Me.Empresa))
        Return bytesToSend
    End Function

    Public Sub DeserializeRequest(ByVal values As List(Of Byte())) Implements ICommandDTO.DeserializeRequest
        Me.Marca = BitConverterStringSafe.GetString(values(0))
        Me.Aplicacion = BitConverterStringSafe.GetString(values(1))
        Me.Empresa = BitConverterLittleEndianSafe.ToInt32(values(2), 0)
    End Sub

    Public Function SerializeResult() As List(Of Byte()) Implements ICommandDTO.SerializeResult
        Dim bytesToSend As New List(Of Byte())
        bytesToSend.Add(BitConverterStringSafe.GetBytes(CadenaError))
        Return bytesToSend
    End Function

    Public Sub DeserializeResult(ByVal values As List(Of Byte())) Implements ICommandDTO.DeserializeResult
        CadenaError = BitConverterStringSafe.GetString(values(0))
    End Sub

End Class

''' <summary>
''' Upload request for a sales shipment: Accion plus a whole BD_Envio framed into one element, with
''' CadenaError and UploadFolder as the result. TipoAccionSubida numbers differ from
''' CmdDTO001_CentralPublicar.TipoAccion: here CancelarProceso is 1 and FinalizarOk is 2.
''' </summary>
Public Class CmdDTO007_CentralSubirVentas

    Implements ICommandDTO

    Public Enum TipoAccionSubida
        IniciarSubida = 0
        CancelarProceso = 1
        FinalizarOk = 2
    End Enum

    Public Accion As TipoAccionSubida
    ''' <summary>
    ''' Created with New so DeserializeRequest can fill it in place.
    ''' </summary>
    Public Envio As New BD_Envio
    Public CadenaError As String
    Public UploadFolder As String

    Public Function Index() As Integer Implements ICommandDTO.Index
        Return 7
    End Function
    Public Sub onException(ByVal msg As String) Implements ICommandDTO.onException
        CadenaError = "EXCEPCIÓN: " & msg
    End Sub
    Public Overridable Sub Execute(ByVal ComandosDeSesion As Dictionary(Of Integer, ICommandDTO), ByRef ForzarCierreConexion As Boolean) Implements ICommandDTO.Execute

    End Sub
    Public Overridable Sub onSessionClosed() Implements ICommandDTO.onSessionClosed

    End Sub


    ''' <summary>
    ''' Writes two elements: Accion as an Int32, then the BD_Envio field list framed into one byte
    ''' array, which DeserializeRequest unframes at index 1.
    ''' </summary>
    Public Function SerializeRequest() As List(Of Byte()) Implements ICommandDTO.SerializeRequest
        Dim bytesToSend As New List(Of Byte())
        bytesToSend.Add(BitConverterLittleEndianSafe.GetBytes(CInt(Me.Accion)))
        Dim ListOfBytes As List(Of Byte()) = Me.Envio.Serialize()
        bytesToSend.Add(StreamByteFraming.ListOfBytesSerialize(ListOfBytes))

        Return bytesToSend
    End Function

    Public Sub DeserializeRequest(ByVal values As List(Of Byte())) Implements ICommandDTO.DeserializeRequest
        Me.Accion = CType(BitConverterLittleEndianSafe.ToInt32(values(0), 0), TipoAccionSubida)
        Me.Envio.DeserializeRequest(StreamByteFraming.ListOfBytesDeserialize(values(1)))
    End Sub

    ''' <summary>
    ''' Uses the same two-element result layout as CmdDTO001_CentralPublicar: CadenaError, then
    ''' UploadFolder.
    ''' </summary>
    Public Function SerializeResult() As List(Of Byte()) Implements ICommandDTO.SerializeResult
        Dim bytesToSend As New List(Of Byte())
        bytesToSend.Add(BitConverterStringSafe.GetBytes(Me.CadenaError))
        bytesToSend.Add(BitConverterStringSafe.GetBytes(Me.UploadFolder))

        Return bytesToSend
    End Function

    Public Sub DeserializeResult(ByVal values As List(Of Byte())) Implements ICommandDTO.DeserializeResult
        Me.CadenaError = BitConverterStringSafe.GetString(values(0))
        Me.UploadFolder = BitConverterStringSafe.GetString(values(1))
    End Sub
End Class
