''' <summary>
''' These are client-side helpers that move whole files over an ICommandCallSession by repeating
''' chunk commands 101 and 102. UploadFile hashes the local file, sends it in slices of at most
''' 65535 bytes, and makes up to three attempts at the whole file. DownloadFile writes the slices
''' into a ".part" file, checks the received hash, and only then moves the file to the target name.
''' Both report through the returned string, which is empty on success, and they turn exceptions
''' into "EXCEPCIÓN: " messages instead of throwing. GenerarHash and HashValido produce and compare
''' the Base64 SHA-384 digest.
''' </summary>
Public Class CmdFileCaller

    Public Shared Function UploadFile(Sesion As ICommandCallSession, pathLocal As String, PathRemoto As String) As String
        ' Returns an error string, not an exception, when the path is empty or names no existing
        ' file.
        If String.IsNullOrEmpty(pathLocal) OrElse My.Computer.FileSystem.FileExists(pathLocal) = False Then Return "ERROR: EL FICHERO ESPECIFICADO NO EXISTE"
        Dim UploadCmd As New CmdDTO101_UploadFile
        Try
            Dim intento As Integer = 0
            Dim MsgWarn As String = ""
            ' Each pass of this outer loop sends the whole file from the start, with a fresh hash
            ' and the sequence number reset to 0. With the count rising to 1, 2 and 3, the loop
            ' stops after at most three passes.
            Do
                'GENERAR HASH
                Dim fi As New IO.FileInfo(pathLocal)
                Dim longBytesRestantes As Long = fi.Length
                Dim bytesEnviar As Integer
                ' The hash is taken before the stream below is opened with FileShare.None, because
                ' GenerarHash opens its own read stream on the same file.
                Dim hashLocal As String = GenerarHash(fi)
                Using fs As IO.FileStream = fi.Open(IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.None)
                    UploadCmd.NumeroSecuencia = 0
                    UploadCmd.PathFichero = PathRemoto
                    UploadCmd.HashFichero = hashLocal
                    Do
                        MsgWarn = ""
                        ' Chunks are capped at 65535 bytes. For example, a 140000-byte file goes
                        ' as 65535, 65535 and 8930 bytes, with HayMasContenido false only on the
                        ' last. A zero-length file still sends one empty chunk, because the loop
                        ' tests its condition at the end.
                        If longBytesRestantes > 65535 Then
                            bytesEnviar = 65535
                            UploadCmd.HayMasContenido = True
                        Else
                            bytesEnviar = CInt(longBytesRestantes)
                            UploadCmd.HayMasContenido = False
                        End If

                        ' When FileStreamReadNBytes reports False, this pass stops and the warning
                        ' makes the outer loop try again.
                        If FileSystemUtils.FileStreamReadNBytes(fs, UploadCmd.BytesContenido, bytesEnviar) = False Then
                            longBytesRestantes = 0
                            MsgWarn = "ERROR: NÚMERO INCORRECTO DE BYTES LEÍDOS"
                        Else
                            Sesion.Invoke(UploadCmd)
                            ' Error text from the remote side stops this pass. It is kept in
                            ' MsgWarn, so the text from the last attempt is what gets returned.
                            If UploadCmd.CadenaError.Length > 0 Then
                                longBytesRestantes = 0
                                MsgWarn = UploadCmd.CadenaError
                            Else
                                UploadCmd.NumeroSecuencia += 1
                                longBytesRestantes -= bytesEnviar
                                ' Only sequence 0 carries the remote path; later chunks send it
                                ' empty.
                                UploadCmd.PathFichero = ""
                            End If
                        End If
                    Loop While longBytesRestantes > 0
                    fs.Close()
                End Using

                intento += 1
            Loop Until MsgWarn.Length = 0 Or intento > 2

            Return MsgWarn

        Catch ex As Exception
            Return "EXCEPCIÓN: " & ex.Message
        End Try
    End Function

    Public Shared Function DownloadFile(Sesion As ICommandCallSession, PathRemoto As String, PathLocal As String, Optional MaxLengthTransferencia As Integer = 65535) As String
        If String.IsNullOrEmpty(PathLocal) OrElse String.IsNullOrEmpty(PathRemoto) Then Return "ERROR: PARÁMETROS INCORRECTOS"
        ' Data is written to a ".part" file beside the target and renamed only after a complete,
        ' hash-checked transfer, so a partial download never appears under PathLocal.
        Dim PathLocalTemp As String = PathLocal & ".part"
        Dim PathRoot As String = IO.Path.GetDirectoryName(PathLocal)
        If IO.Directory.Exists(PathRoot) = False Then IO.Directory.CreateDirectory(PathRoot)

        Dim FITemp As New IO.FileInfo(PathLocalTemp)
        Try
            'Trabajo con el fichero de descarga temporal
            Dim FINoTemp As New IO.FileInfo(PathLocal)
            ' An existing target is deleted before any transfer, so after a failed download
            ' PathLocal is absent rather than holding the old content.
            If FINoTemp.Exists Then
                IO.File.Delete(PathLocal)
                FINoTemp.Refresh()
            End If

            'Intento descargar los ficheros
            Dim contIntentosHash As Integer = 0
            Dim MsgWarn As String = ""
            Do
                FITemp.Refresh()
                If FITemp.Exists Then 'SI YA HA LLEGADO ANTES Y NO SE HA TERMINADO DE DESCARGAR, LO CIERRO Y GENERO UNO NUEVO
                    FITemp.Delete()
                    FITemp.Refresh()
                End If
                ' A fresh command for each attempt keeps the sequence number, flag and hash of a
                ' failed attempt from carrying over.
                Dim DownloadCmd As New CmdDTO102_DownloadFile
                Using fs As IO.FileStream = FITemp.OpenWrite() 'ABRO EL FICHERO PARCIALMENTE ESCRITO Y LO CIERRO AUTOMÁTICAMENTE
                    DownloadCmd.NumeroSecuencia = 0
                    DownloadCmd.PathFichero = PathRemoto
                    DownloadCmd.MaxBytesTransfer = MaxLengthTransferencia
                    Do
                        ' Cleared before each call because the instance is reused across chunks
                        ' and its Length is tested after Invoke.
                        DownloadCmd.CadenaError = ""
                        MsgWarn = ""
                        Sesion.Invoke(DownloadCmd)
                        If DownloadCmd.CadenaError.Length > 0 Then
                            MsgWarn = DownloadCmd.CadenaError
                            DownloadCmd.HayMasContenido = False 'Para salir del bucle
                        Else
                            ' Chunks are appended in arrival order while the sequence number rises
                            ' by one per call.
                            fs.Write(DownloadCmd.BytesContenido, 0, DownloadCmd.BytesContenido.Length)
                            DownloadCmd.NumeroSecuencia += 1
                            DownloadCmd.PathFichero = ""
                        End If
                    Loop While DownloadCmd.HayMasContenido
                    fs.Close()
                End Using

                ' The hash check runs only when the transfer itself succeeded. HashFichero holds
                ' the value from the last chunk's result, and an empty value passes.
                If MsgWarn.Length = 0 AndAlso Not HashValido(FITemp, DownloadCmd.HashFichero) Then
                    MsgWarn = String.Format("ERROR: HASH no coincidente tras {0} intentos", contIntentosHash)
                End If

                ' At most three attempts are made: the count becomes 1, 2 and 3, and the loop
                ' stops once it exceeds 2.
                contIntentosHash += 1
            Loop Until MsgWarn.Length = 0 Or contIntentosHash > 2

            If MsgWarn.Length > 0 Then Return MsgWarn 'PARA ACABAR AL SALIR LIMPIARÁ LOS TEMPORALES
            ' Mono's FileInfo.MoveTo trusts the state read before the file was written; read it again.
            FITemp.Refresh()
            ' Reached only with an empty MsgWarn and the stream already closed; an empty return
            ' means success.
            FITemp.MoveTo(PathLocal)
            Return ""

        Catch ex As Exception
            Return "EXCEPCIÓN: " & ex.Message
        Finally
            'SE INVOCARÁ SIEMPRE, PERO PARA ASEGURARME
            Try
                ' Runs on every exit and removes a leftover ".part" file after a failure; after a
                ' successful move nothing remains under that name. Errors here are swallowed so
                ' they cannot replace the message already being returned.
                If IO.File.Exists(PathLocalTemp) Then IO.File.Delete(PathLocalTemp)
            Catch ex As Exception
            End Try
        End Try
    End Function

    ''' <summary>
    ''' Returns the Base64 form of the SHA-384 digest of the whole file, which is a 64-character
    ''' string for the 48-byte digest. An IOException, such as a locked file, gives an empty string;
    ''' other exceptions propagate to the caller.
    ''' </summary>
    Public Shared Function GenerarHash(fi As IO.FileInfo) As String
        Try
            Dim HashValor As String
            Using algo As System.Security.Cryptography.HashAlgorithm = System.Security.Cryptography.SHA384.Create()
                Using fs As IO.FileStream = fi.OpenRead()
                    HashValor = Convert.ToBase64String(algo.ComputeHash(fs))
                    fs.Close()
                End Using
            End Using
            Return HashValor
        Catch ex As IO.IOException
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' An empty local hash, from an IOException in GenerarHash, never matches a non-empty expected
    ''' hash, so the check fails in that case.
    ''' </summary>
    Public Shared Function HashValido(fi As IO.FileInfo, HashBase64AValidar As String) As Boolean
        If HashBase64AValidar.Length = 0 Then Return True 'OJO: EN ESTE CASO PASA LA PRUEBA SI NO SE INDICA NIGUN HASH DE VALIDACIÓN
        Dim hashLocal As String = GenerarHash(fi)
        Return hashLocal.CompareTo(HashBase64AValidar) = 0
    End Function
End Class
