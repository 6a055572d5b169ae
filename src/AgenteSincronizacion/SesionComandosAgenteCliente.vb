' Server-side executors for the session's commands, plus the session class that builds them for
' each connection and routes incoming command frames to them. Upload and download both switch on
' NumeroSecuencia: 0 starts a transfer, and later calls must arrive numbered 1, 2, 3 in order.
' Per-instance fields carry the transfer state from one call to the next. onSessionClosed removes
' a partial upload or releases an open download stream. Results and failures are reported through
' CadenaError, which is empty on success.
Imports System.IO
Imports LiteDB
Imports SyncModule

''' <summary>
''' Echoes each input string with a prefix and appends a running call count; the count lives in the
''' instance, so it restarts whenever onNewConection builds a new group.
''' </summary>
Public Class CmdExe100_Echo
    Inherits CmdDTO100_Echo
    '
    Public NumeroLlamadas As Integer
    '
    ' *********************************************************************
    ' Definición de los ejecutores.
    '
    ' Son las clases encargadas de realizar el servicio solicitado.
    '
    ' *********************************************************************
    Public Overrides Sub Execute(ComandosDeSesion As Dictionary(Of Integer, ICommandDTO), ByRef ForzarCierreConexion As Boolean)
        ' Cleared first so replies do not accumulate; two calls with ["a"] return "Echo: a" and
        ' then " --> NumLlamadas: 2" on the second.
        CadenasSalida.Clear()
        '
        For Each cadena In CadenasEntrada
            CadenasSalida.Add("Echo: " & cadena)
        Next
        NumeroLlamadas += 1
        CadenasSalida.Add(" --> NumLlamadas: " & NumeroLlamadas)
    End Sub
End Class
'
'
Public Class CmdExe101_UploadFile
    Inherits CmdDTO101_UploadFile
    '
    '   CmdDTO101_UploadFile: Este comando genera un fichero en el servidor.
    '       Tiene 2 llamadas:
    '           1: Ini        Indica el PathFichero
    '           x: Add        Numero de secuencia (a partir de 1) + BytesContenido
    '
    '
    Private UploadFile_PathFichero As String
    ''' <summary>
    ''' True only between an Ini that announced more content and the Add that ends the transfer.
    ''' </summary>
    Private UploadFile_EnCurso As Boolean
    ''' <summary>
    ''' Last accepted Add number; each Add must carry exactly one more than this.
    ''' </summary>
    Private UploadFile_NumeroSecuencia As Integer
    '
    Private Const CarpetaBaseDefecto As String = "C:\TempSync\Upload"
    Private _UploadFile_CarpetaBase As String = CarpetaBaseDefecto
    Public Property UploadFile_CarpetaBase As String
        Get
            Return _UploadFile_CarpetaBase
        End Get
        Set(value As String)
            ' Every assignment is routed through FileSystemUtils.SafeDirectory with the default
            ' folder as its fallback argument.
            _UploadFile_CarpetaBase = FileSystemUtils.SafeDirectory(value, CarpetaBaseDefecto)
        End Set
    End Property

    Public Overrides Sub Execute(ComandosDeSesion As Dictionary(Of Integer, ICommandDTO), ByRef ForzarCierreConexion As Boolean)
        If NumeroSecuencia = 0 Then
            Call ExecuteIni()
        Else
            Call ExecuteAdd()
        End If
    End Sub
    Public Sub ExecuteIni()
        Try
            ' The path is checked against the base folder before anything touches the disk.
            If Not FileSystemUtils.PathInsideBaseDirectory(PathFichero, UploadFile_CarpetaBase) Then
                CadenaError = "ERROR: DIRECTORIO DE SUBIDA INCORRECTO"
                Exit Sub
            End If
            ' Multi-chunk uploads are written under a ".part" name and renamed only once complete;
            ' a single-chunk upload is written straight to its final name.
            If HayMasContenido Then
                PathFichero &= ".part"
            End If
            '
            Dim directorio As String = System.IO.Path.GetDirectoryName(PathFichero)
            If Not Directory.Exists(directorio) Then
                Directory.CreateDirectory(directorio)
            End If
            '
            Dim finfo As New FileInfo(PathFichero)
            ' Any existing file at the target name is removed before the first chunk is written.
            If finfo.Exists Then
                finfo.Delete()
                finfo.Refresh()
            End If
            File.WriteAllBytes(PathFichero, BytesContenido)
            '
            UploadFile_PathFichero = PathFichero
            UploadFile_EnCurso = HayMasContenido
            ' Reset so that the first Add must carry sequence number 1.
            UploadFile_NumeroSecuencia = 0
            '
            If HayMasContenido = False Then
                ' The hash is only checked once the whole file is present, which for a
                ' single-chunk upload is right here.
                If Not CmdFileCaller.HashValido(finfo, HashFichero) Then
                    CadenaError = "ERROR: HASH no coincidente"
                    Exit Sub
                End If
            End If
            CadenaError = ""
        Catch ex As Exception
            ' Clearing the state on failure makes every later Add fail until a new Ini succeeds.
            UploadFile_PathFichero = ""
            UploadFile_EnCurso = False
            UploadFile_NumeroSecuencia = 0
            CadenaError = ex.Message
        End Try
    End Sub
    Public Sub ExecuteAdd()
        Try
            ' Only the Ini call may carry a path; Add calls must send it empty.
            If PathFichero.Length > 0 Then
                CadenaError = "ERROR: SOLO SE PUEDE INDICAR EL PATH DEL FICHERO EN LA LLAMADA INICIAL"
                Exit Sub
            End If
            ' An Add needs a prior Ini that succeeded and announced more content.
            If String.IsNullOrEmpty(UploadFile_PathFichero) OrElse Not UploadFile_EnCurso Then
                CadenaError = "ERROR [UploadFileAdd]: NO HAY NINGÚN PROCESO EN CURSO"
                Exit Sub
            End If
            '
            UploadFile_NumeroSecuencia += 1
            If NumeroSecuencia <> UploadFile_NumeroSecuencia Then
                CadenaError = "ERROR [UploadFileAdd]: NÚMERO DE SECUENCIA INCORRECTA"
                Exit Sub
            End If
            '
            Dim PathFicheroEn_Uploading = UploadFile_PathFichero
            ' Appends the chunk to the ".part" file.
            My.Computer.FileSystem.WriteAllBytes(PathFicheroEn_Uploading, BytesContenido, True)
            '
            If Not HayMasContenido Then
                ' State is cleared before the hash check, so a mismatch also ends the transfer.
                UploadFile_PathFichero = ""
                UploadFile_EnCurso = False
                UploadFile_NumeroSecuencia = 0
                '
                Dim f1 As New FileInfo(PathFicheroEn_Uploading)
                If Not CmdFileCaller.HashValido(f1, HashFichero) Then
                    CadenaError = "ERROR: HASH no coincidente"
                    Exit Sub
                End If
                '
                Dim PathFicheroFinal = PathFicheroEn_Uploading.Substring(0, PathFicheroEn_Uploading.Length - ".part".Length)
                ' RenameFile throws if the new name already exists, so any older final file is
                ' removed first.
                If IO.File.Exists(PathFicheroFinal) Then
                    IO.File.Delete(PathFicheroFinal)
                End If
                '
                My.Computer.FileSystem.RenameFile(PathFicheroEn_Uploading, My.Computer.FileSystem.GetName(PathFicheroFinal))
            End If
            CadenaError = ""
        Catch ex As Exception
            UploadFile_PathFichero = ""
            UploadFile_EnCurso = False
            UploadFile_NumeroSecuencia = 0
            CadenaError = ex.Message
        End Try
    End Sub
    Public Overrides Sub onSessionClosed()
        ' When the connection drops mid-upload, the partial ".part" file is deleted; errors here
        ' are ignored.
        If UploadFile_EnCurso AndAlso Not String.IsNullOrEmpty(UploadFile_PathFichero) Then
            Try
                If IO.File.Exists(UploadFile_PathFichero) Then
                    IO.File.Delete(UploadFile_PathFichero)
                End If
            Catch
            End Try
        End If
    End Sub
End Class
'
'
Public Class CmdExe102_DownloadFile
    Inherits CmdDTO102_DownloadFile
    '
    '   CmdDTO102_DownloadFile: Este comando descarga un fichero del servidor.
    '
    ' Esta es la secuencia
    '   PositiveACK
    '   If PositiveACK Then
    '       DownloadFile  [Ini]  
    '           Indica el PathFichero
    '           Devuelve:
    '               Si el ACK=Negativo -> sale
    '               Si el ACK=Positivo -> FileSize --> Number have to download
    '       Si NumPackagesToDownload=0 THEN RETURN
    '       Loop For i=0 To NumPackagesToDownload Step 1000
    '           Si i=0 LLamada especial --> con llamada: [Ini]
    '           DownloadFile  [Add]  --> sin llamada
    '   End If
    '
    Private DownloadFile_Stream As FileStream
    ''' <summary>
    ''' Held open between calls so that each Add continues reading where the previous call stopped.
    ''' </summary>
    Private DownloadFile_MaxBytesTransfer As Integer
    Private DownloadFile_NumeroSecuencia As Integer
    ''' <summary>
    ''' Bytes of the file not yet sent.
    ''' </summary>
    Private DownloadFile_NumBytesRestantes As Long
    '
    Private Const CarpetaBaseDefecto As String = "C:\TempSync\Download"
    Private _DownloadFile_CarpetaBase As String = CarpetaBaseDefecto
    Public Property DownloadFile_CarpetaBase As String
        Get
            Return _DownloadFile_CarpetaBase
        End Get
        Set(value As String)
            _DownloadFile_CarpetaBase = FileSystemUtils.SafeDirectory(value, CarpetaBaseDefecto)
        End Set
    End Property
    '
    '
    Public Overrides Sub Execute(ComandosDeSesion As Dictionary(Of Integer, ICommandDTO), ByRef ForzarCierreConexion As Boolean)
        If NumeroSecuencia = 0 Then
            Call ExecuteIni()
        Else
            Call ExecuteAdd()
        End If
    End Sub
    ''' <summary>
    ''' Resets the stream and the counters in Finally, so state is cleared even if Close throws.
    ''' </summary>
    Private Sub CierraFileStream()
        Try
            If DownloadFile_Stream IsNot Nothing Then
                DownloadFile_Stream.Close()
                DownloadFile_Stream.Dispose()
            End If
        Catch ex As Exception

        Finally
            DownloadFile_Stream = Nothing
            DownloadFile_NumeroSecuencia = 0
            DownloadFile_NumBytesRestantes = 0
        End Try
    End Sub
    Public Sub ExecuteIni()
        Try
            ' A new Ini abandons any download still in progress on this connection.
            Call CierraFileStream()
            '
            If Not FileSystemUtils.PathInsideBaseDirectory(PathFichero, _DownloadFile_CarpetaBase) Then
                CadenaError = "ERROR: DIRECTORIO INCORRECTO"
                Exit Sub
            End If
            '
            Dim finfo As New IO.FileInfo(PathFichero)
            If Not finfo.Exists Then
                CadenaError = "ERROR: EL FICHERO ESPECIFICADO NO EXISTE"
                Exit Sub
            End If
            '
            If CmdFileCaller.GenerarHash(finfo).Length = 0 Then
                CadenaError = "ERROR: IMPOSIBLE CALCULAR HASH"
                Exit Sub
            End If
            '
            Dim fileSize As Long = finfo.Length
            Dim NumBytesToTransfer As Integer
            ' Example: a 2500-byte file with MaxBytesTransfer 1000 sends 1000 bytes now, sets
            ' HayMasContenido and leaves 1500 remaining.
            If fileSize > MaxBytesTransfer Then
                NumBytesToTransfer = MaxBytesTransfer
                HayMasContenido = True
            Else
                NumBytesToTransfer = CInt(fileSize)
                HayMasContenido = False
            End If
            '
            DownloadFile_Stream = finfo.OpenRead()
            If DownloadFile_Stream Is Nothing Then
                CadenaError = "ERROR AL ABRIR EL FILESTREAM"
                Exit Sub
            End If
            If Not FileSystemUtils.FileStreamReadNBytes(DownloadFile_Stream, BytesContenido, NumBytesToTransfer) Then
                Call CierraFileStream()
                CadenaError = "ERROR: NÚMERO INCORRECTO DE BYTES LEÍDOS"
                Exit Sub
            End If
            '
            If HayMasContenido Then
                ' The chunk size is fixed from the Ini request; later Add calls ignore their own
                ' MaxBytesTransfer.
                DownloadFile_MaxBytesTransfer = MaxBytesTransfer
                DownloadFile_NumBytesRestantes = fileSize - NumBytesToTransfer
            Else
                ' The whole file fit in one reply, so nothing is kept open.
                Call CierraFileStream()
            End If
            CadenaError = ""
        Catch ex As Exception
            Call CierraFileStream()
            CadenaError = ex.Message
            Exit Sub
        End Try
    End Sub
    Public Sub ExecuteAdd()
        Dim NumBytesToTransfer As Integer, _DownloadFile_NumBytesRestantes As Long, NumBytesRestantes As Integer
        Try
            If PathFichero.Length > 0 Then
                CadenaError = "ERROR: SOLO SE PUEDE INDICAR EL PATH DEL FICHERO EN LA LLAMADA INICIAL"
                Exit Sub
            End If
            If DownloadFile_Stream Is Nothing Then
                CadenaError = "ERROR: NO HAY NINGÚN PROCESO PENDIENTE"
                Exit Sub
            End If
            '
            DownloadFile_NumeroSecuencia += 1
            ' Unlike upload, a wrong number closes the stream, so the client must restart from
            ' Ini.
            If NumeroSecuencia <> DownloadFile_NumeroSecuencia Then
                CadenaError = "ERROR: NÚMERO DE SECUENCIA INCORECTO"
                Call CierraFileStream()
                Exit Sub
            End If

            NumBytesToTransfer = DownloadFile_MaxBytesTransfer
            _DownloadFile_NumBytesRestantes = DownloadFile_NumBytesRestantes
            '
            If _DownloadFile_NumBytesRestantes > NumBytesToTransfer Then
                NumBytesRestantes = NumBytesToTransfer
                HayMasContenido = True
            Else
                ' The conversion fits in an Integer because in this branch the value is at most
                ' the chunk size.
                NumBytesRestantes = CInt(_DownloadFile_NumBytesRestantes)
                HayMasContenido = False
            End If
            '
            If Not FileSystemUtils.FileStreamReadNBytes(DownloadFile_Stream, BytesContenido, NumBytesRestantes) Then
                Call CierraFileStream()
                CadenaError = "ERROR: NÚMERO INCORRECTO DE BYTES LEÍDOS"
                Exit Sub
            End If
            '
            If HayMasContenido Then
                ' The remaining count is only updated while more chunks follow, since the last
                ' chunk closes the stream, which zeroes it.
                DownloadFile_NumBytesRestantes = _DownloadFile_NumBytesRestantes - NumBytesRestantes
            Else
                Call CierraFileStream()
            End If
            CadenaError = ""
        Catch ex As Exception
            Call CierraFileStream()
            CadenaError = ex.Message
            Exit Sub
        End Try
    End Sub
    Public Overrides Sub onSessionClosed()
        ' When the connection closes in the middle of a download, the open stream is released.
        Call CierraFileStream()
    End Sub
End Class
'
'
Public Class SesionComandosAgenteCliente
    Implements ICommandSession
    '
    ' *********************************************************************
    ' Grupo que encapsula todos los comandos que se aceptan en esta sesión
    '
    ' *********************************************************************
    Protected _GC As CommandDTO_Group
    '
    Public Property RequiresAccessControl As Boolean Implements ICommandSession.RequiresAccessControl
    '
    Public Sub onNewConection() Implements ICommandSession.onNewConection
        ' A fresh group is built for each connection, so every command's state, such as echo
        ' counts and open transfers, belongs to that connection only.
        _GC = New CommandDTO_Group
        _GC.AddCommand(New CmdExe001_ClienteEnviar)
        _GC.AddCommand(New CmdExe002_ClienteListaPublicaciones)
        _GC.AddCommand(New CmdExe003_ClienteIxverenrPublicacion)
        _GC.AddCommand(New CmdExe004_ClienteListaEnvios)
        _GC.AddCommand(New CmdExe005_ClienteSincronizaConCentral)
        _GC.AddCommand(New CmdExe006_ClientePublicacionesParaTerminal)
        _GC.AddCommand(New CmdExe007_ClienteListaSyncTerminal)
        _GC.AddCommand(New CmdExe008_ClienteResetearBaseDatos)
        _GC.AddCommand(New CmdExe009_ClienteTestConexionCentralRemoto)
        '
        _GC.AddCommand(New CmdExe100_Echo)
        _GC.AddCommand(New CmdExe101_UploadFile)
        _GC.AddCommand(New CmdExe102_DownloadFile)
        _GC.AddCommand(New CmdExe103_CloseConnection)
        ' The access-control command is constructed with the backing field of
        ' RequiresAccessControl as it stands when the connection opens.
        _GC.AddCommand(New CmdExe104_AccessControl(_RequiresAccessControl))
        _GC.AddCommand(New CmdExe105_InfoAgenteSincronizacion)
    End Sub
    Public Sub onConnectionClosed() Implements ICommandSession.onConnectionClosed
        ' Forwards the close to the group so that each command can release what it holds, such as
        ' partial uploads and open download streams.
        _GC.onSessionClosed()
    End Sub
    Public Function Process(Comando As List(Of Byte()), ByRef ForzarCierreConexion As Boolean, plog As ILog) As List(Of Byte()) Implements ICommandSession.Process
        ' Dispatch is left entirely to the group, which gets the raw frames, the log and the close
        ' flag, which a command can set.
        Return _GC.Process(Comando, ForzarCierreConexion, plog)
    End Function
End Class
