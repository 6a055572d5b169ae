' Sends a client sales batch to the central side through a command session in three phases on one
' command object. It first starts the upload and receives a remote folder, then copies every local
' file under that folder, then confirms. Any failure after the start sends a cancel with the same
' command. Only a confirmed upload deletes the batch from the client database.
Option Explicit On

Public Class AgenteCentralManager
    ''' <summary>
    ''' Shared logger created on first use by either method; LogsMasivos.Activo picks a file logger
    ''' or one that discards messages.
    ''' </summary>
    Public Shared log As ILog

    Public Shared Function SubirVentas(ByVal Sesion As ICommandCallSession, ByVal EnvioCliente As BD_Envio) As String

        If (log Is Nothing) Then
            'Grabar en fichero de log debe estar a true
            If (LogsMasivos.Activo) Then
                log = New LogEnFichero("EnvioVentas")
            Else
                log = New LogEnNULL
            End If
        End If
        log.AnyadirMensaje("Envio Ventas")


        Try

            Dim MainDirectory As String = MiAplicacion.Instancia.ComponerCarpetaMovimientos(MiAplicacion.DirectorioRecepcionesEnCentral, EnvioCliente.Marca, EnvioCliente.Aplicacion, EnvioCliente.Empresa,
                                                                                   EnvioCliente.VersionDatos, EnvioCliente.FechaEnvio, 0, "")

            Dim cmdUploadFile As New CmdDTO007_CentralSubirVentas()
            Try
                cmdUploadFile.Accion = CmdDTO007_CentralSubirVentas.TipoAccionSubida.IniciarSubida
                cmdUploadFile.Envio = EnvioCliente.ClonadoSuperficial()
                Sesion.Invoke(cmdUploadFile)
                ' The server's answer comes back in the same command object: either an error text
                ' or the upload folder that every file below is placed under.
                If (cmdUploadFile.CadenaError.Length > 0) Then
                    Return (cmdUploadFile.CadenaError)
                End If
                If (String.IsNullOrEmpty(cmdUploadFile.UploadFolder)) Then
                    Return ("ERROR: CARPETA DE SUBIDA NO ESPECIFICADA")
                End If

                'Directorio remoto destino
                '***SUBIDA DE ARCHIVOS
                Dim AllFilesInLocal As ObjectModel.ReadOnlyCollection(Of String) = My.Computer.FileSystem.GetFiles(EnvioCliente.DirectorioDatosLocal, FileIO.SearchOption.SearchAllSubDirectories)
                For Each StrCompletePath As String In AllFilesInLocal
                    Dim FileNameWithPath As String = FileSystemUtils.RemoveBaseDirectory(StrCompletePath, EnvioCliente.DirectorioDatosLocal)
                    ' The remote path is the upload folder combined with the path that
                    ' RemoveBaseDirectory returns for the local file.
                    Dim RemotePath As String = My.Computer.FileSystem.CombinePath(cmdUploadFile.UploadFolder, FileNameWithPath)
                    Dim ErrorUploadFile As String = CmdFileCaller.UploadFile(Sesion, StrCompletePath, RemotePath)
                    'Error al subir un fichero
                    If (ErrorUploadFile.Length > 0) Then
                        ' The first failed file stops the loop and cancels the server-side
                        ' process; no further files are sent.
                        CancelarEnvioVentas(Sesion, cmdUploadFile)
                        Return (ErrorUploadFile)
                    End If
                Next

                cmdUploadFile.Accion = CmdDTO007_CentralSubirVentas.TipoAccionSubida.FinalizarOk
                Sesion.Invoke(cmdUploadFile)
                If (cmdUploadFile.CadenaError.Length > 0) Then
                    CancelarEnvioVentas(Sesion, cmdUploadFile)
                    Return (cmdUploadFile.CadenaError)
                End If
                'Borrar el envio en BD del cliente
                MiAplicacion.Instancia.BaseDatos.ClienteBorrarEnvio(EnvioCliente.Id)
                Return ("")
            Catch ex As Exception
                ' Exceptions after the start, including those from listing or uploading files,
                ' cancel the server process. The outer handler only logs and covers the code
                ' before this block.
                CancelarEnvioVentas(Sesion, cmdUploadFile)
                Return ("EXCEPCIÓN: " & ex.Message)
            End Try

        Catch ex As Exception
            log.AnyadirMensaje(LogsUtil.GenerarCadenaLogExcepcion("CancelarEnvioVentas", ex))
            Return ("EXCEPCIÓN: " & ex.Message & vbCrLf)
        End Try
    End Function

    ''' <summary>
    ''' Reuses the command from the failed upload, so the cancel carries the same Envio and the
    ''' fields the server filled in. Its own exceptions are logged and swallowed, so the caller
    ''' still returns the original error.
    ''' </summary>
    Private Shared Sub CancelarEnvioVentas(ByVal Sesion As ICommandCallSession, ByVal cmdUploadFile As CmdDTO007_CentralSubirVentas)
        If (log Is Nothing) Then
            'Grabar en fichero de log debe estar a true
            If (LogsMasivos.Activo) Then
                log = New LogEnFichero("EnvioVentas")
            Else
                log = New LogEnNULL
            End If
        End If
        log.AnyadirMensaje("Cancelando EnvioVentas")

        Try
            cmdUploadFile.Accion = CmdDTO007_CentralSubirVentas.TipoAccionSubida.CancelarProceso
            Sesion.Invoke(cmdUploadFile)
        Catch ex As Exception
            log.AnyadirMensaje(LogsUtil.GenerarCadenaLogExcepcion("CancelarEnvioVentas", ex))
        End Try
    End Sub
End Class
