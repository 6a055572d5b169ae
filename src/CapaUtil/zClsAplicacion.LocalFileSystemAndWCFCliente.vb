' Provides two file-system back ends and the client side of a WCF service used for licensing and
' string locks. LocalFileSystem maps each BDPFileSystemBase operation onto local disk calls and
' treats "remote" paths as ordinary folders, while WCFFileSystem passes remote transfers to the
' client held in mWCF_Cliente. WCF_Cliente.Iniciar has to run first: for a local connection it
' starts SvrWCF.exe if needed and waits for its port, then builds the client and opens
' communication, returning a translated message on failure and an empty string on success.
' Bloquear, Desbloquear and ClienteBroadcast return False or Nothing until that client exists, and
' Finalizar closes it.
Imports CapaRecursos
Imports AbcnetDualLib
Imports JWT
Imports LantaZa
Imports Traducs.Traducs

Imports System.ServiceProcess.ServiceBase
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.IO
Imports System.Threading
Imports Newtonsoft
Imports System.Net.Mail
Partial Public Class zClsAplicacion


    Public Delegate Sub MostrarMensajeEventHandler(Mensaje As String)
    Public Delegate Sub MostrarMensajesEventHandler()
    Public Delegate Sub OcultarMensajesEventHandler()

    Public Class LocalFileSystem
        Inherits BDPFileSystemBase

        Public Overrides Function ReadAllBytes(file As String) As Byte()
            Return My.Computer.FileSystem.ReadAllBytes(file)
        End Function
        Public Overrides Sub WriteAllBytes(file As String, data() As Byte, append As Boolean)
            My.Computer.FileSystem.WriteAllBytes(file, data, append)
        End Sub
        Public Overrides Function ReadAllText(file As String) As String
            Return My.Computer.FileSystem.ReadAllText(file)
        End Function
        Public Overrides Sub WriteAllText(file As String, text As String, append As Boolean)
            My.Computer.FileSystem.WriteAllText(file, text, append)
        End Sub
        Public Overrides Function FileExists(file As String) As Boolean
            Return My.Computer.FileSystem.FileExists(file)
        End Function
        Public Overrides Sub DeleteFile(file As String)
            My.Computer.FileSystem.DeleteFile(file)
        End Sub
        Public Overrides Sub RenameFile(file As String, nombre_nuevo As String)
            My.Computer.FileSystem.RenameFile(file, nombre_nuevo)
        End Sub

        Public Overrides Sub DeleteDirectory(directorio As String)
            My.Computer.FileSystem.DeleteDirectory(directorio, FileIO.DeleteDirectoryOption.DeleteAllContents)
        End Sub

        Public Overrides Function GetFilesIO(Path As String, SearchPattern As String, SearchOption As SearchOption) As String()
            Return Directory.GetFiles(Path, SearchPattern, SearchOption)
        End Function
        Public Overrides Function GetDirectories(Path As String) As String()
            Return Directory.GetDirectories(Path)
        End Function

        Public Overrides Function CreateDirectory(ruta As String) As Boolean
            Try
                My.Computer.FileSystem.CreateDirectory(ruta)
            Catch ex As Exception
                Return False
            End Try
            Return True
        End Function
        Public Overrides Function DirectoryExist(ruta As String) As Boolean
            Return My.Computer.FileSystem.DirectoryExists(ruta)
        End Function

        ''' <summary>
        ''' Appends the source folder's own name to the target, so copying "C:\a\datos" into "D:\b"
        ''' produces "D:\b\datos".
        ''' </summary>
        Public Overrides Function CopyDirectory(directorio_inicial As String, directorio_final As String) As Boolean
            Return CopyDirectories(directorio_inicial, directorio_final & "\" & My.Computer.FileSystem.GetName(directorio_inicial))
        End Function
        ''' <summary>
        ''' Identical paths count as success without copying anything; otherwise existing files in
        ''' the target are overwritten, and any exception becomes False.
        ''' </summary>
        Public Overrides Function CopyDirectories(directorio_inicial As String, directorio_final As String) As Boolean
            If directorio_inicial = directorio_final Then Return True
            Try
                My.Computer.FileSystem.CopyDirectory(directorio_inicial, directorio_final, True)
            Catch ex As Exception
                Return False
            End Try
            Return True
        End Function

        Public Overrides Function CopyFiles(directorio_inicial As String, directorio_final As String) As Boolean
            If directorio_inicial = directorio_final Then Return True
            Try
                If Not My.Computer.FileSystem.DirectoryExists(directorio_inicial) Then Return False
                If Not My.Computer.FileSystem.DirectoryExists(directorio_final) Then My.Computer.FileSystem.CreateDirectory(directorio_final)
                ' Only top-level files are copied, with overwrite, and the target folder is
                ' created if missing. An exception partway through returns False and leaves the
                ' files already copied in place.
                For Each Fichero As String In My.Computer.FileSystem.GetFiles(directorio_inicial,FileIO.SearchOption.SearchTopLevelOnly)
                    ' The test is a case-insensitive substring match, so "Base.MDF" and also
                    ' "base.mdf.bak" are skipped.
                    If Fichero.ToLower.Contains(".mdf") OrElse Fichero.ToLower.Contains(".ldf") Then Continue For
                    My.Computer.FileSystem.CopyFile(Fichero, directorio_final & "\" & My.Computer.FileSystem.GetName(Fichero), True)
                Next
            Catch ex As Exception
                Return False
            End Try
            Return True
        End Function

        ''' <summary>
        ''' Moves the file rather than copying it, and creates the destination folder first if it is
        ''' missing. A file already at its target path counts as success, and an existing file with
        ''' the same name at the destination makes MoveFile throw, so the result is False.
        ''' </summary>
        Public Overrides Function Copy(directorio_destino As String, fichero As String) As Boolean
            Try
                If Not My.Computer.FileSystem.DirectoryExists(directorio_destino) Then My.Computer.FileSystem.CreateDirectory(directorio_destino)
                If fichero = directorio_destino & "\" & My.Computer.FileSystem.GetName(fichero) Then Return True
                My.Computer.FileSystem.MoveFile(fichero, directorio_destino & "\" & My.Computer.FileSystem.GetName(fichero))
                Return True
            Catch ex As Exception
            End Try
            Return False
        End Function

        ''' <summary>
        ''' ReadAllBytes is overridable, so the Nothing check covers an override that returns
        ''' Nothing; a missing file in this class throws instead.
        ''' </summary>
        Public Overrides Function FileToMemoryStream(file As String) As MemoryStream
            Dim data() As Byte = ReadAllBytes(file)
            Return If(data Is Nothing, Nothing, New MemoryStream(data))
        End Function
        Public Overrides Sub MemoryStreamToFile(ms As MemoryStream, file As String)
            ' ToArray works on any MemoryStream and holds exactly Length bytes. An empty
            ' stream writes nothing and leaves any existing file as it was.
            Dim z As Integer = CInt(ms.Length - 1)
            If z >= 0 Then
                ' VB array bounds are upper indices, so a stream of length 10 gives z = 9 and a
                ' 10-byte array.
                Dim DatosBin(z) As Byte
                Array.Copy(ms.ToArray, DatosBin, ms.Length)
                WriteAllBytes(file, DatosBin, False)
            End If
        End Sub

        Public Overrides Function LockingAppend(file As String, data() As Byte) As Boolean
            Return True
        End Function

        ''' <summary>
        ''' A missing file returns Nothing instead of throwing. The folder and file name are joined
        ''' with a backslash.
        ''' </summary>
        Public Overrides Function LeerDatosRemotos(RutaRemota As String, NombreFichero As String) As Byte()
            Dim fi As FileInfo = My.Computer.FileSystem.GetFileInfo(RutaRemota & "\" & NombreFichero)
            If Not fi.Exists Then
                Return Nothing
            Else
                Return My.Computer.FileSystem.ReadAllBytes(fi.FullName)
            End If
        End Function
        ''' <summary>
        ''' Overwrites any existing file and does not create the folder. Any exception, for example
        ''' a missing folder, is reported as False.
        ''' </summary>
        Public Overrides Function GrabarDatosRemotos(RutaRemota As String, NombreFichero As String, DatosBin() As Byte) As Boolean
            Try
                My.Computer.FileSystem.WriteAllBytes(RutaRemota & "\" & NombreFichero, DatosBin, False)
                Return True
            Catch ex As Exception
            End Try
            Return False
        End Function
        ''' <summary>
        ''' Like LeerDatosRemotos but reads text; a missing file returns Nothing.
        ''' </summary>
        Public Overrides Function LeerStringRemoto(RutaRemota As String, NombreFichero As String) As String
            Dim fi As FileInfo = My.Computer.FileSystem.GetFileInfo(RutaRemota & "\" & NombreFichero)
            If Not fi.Exists Then
                Return Nothing
            Else
                Return My.Computer.FileSystem.ReadAllText(fi.FullName)
            End If
        End Function
        Public Overrides Function GrabarStringRemoto(RutaRemota As String, NombreFichero As String, s As String) As Boolean
            Try
                My.Computer.FileSystem.WriteAllText(RutaRemota & "\" & NombreFichero, s, False)
                Return True
            Catch ex As Exception
            End Try
            Return False
        End Function
        ''' <summary>
        ''' Goes through Copy, so the remote file is moved into the local folder rather than
        ''' duplicated.
        ''' </summary>
        Public Overrides Function RecibirFicheroRemoto(RutaRemota As String, RutaLocal As String, NombreFichero As String) As Boolean
            Return Copy(RutaLocal, RutaRemota & "\" & NombreFichero)

        End Function
        ''' <summary>
        ''' The reverse of RecibirFicheroRemoto: the local file is moved into the remote folder.
        ''' </summary>
        Public Overrides Function EnviarFicheroRemoto(RutaLocal As String, RutaRemota As String, NombreFichero As String) As Boolean
            Return Copy(RutaRemota, RutaLocal & "\" & NombreFichero)
        End Function

        ''' <summary>
        ''' Length is formatted with no separators, so 12345 bytes gives "12345". A missing file or
        ''' bad path throws inside the Try and gives "0".
        ''' </summary>
        Public Overrides Function GetFileLength(Path As String) As String
            Try
                Dim FI As New FileInfo(Path)
                Return FI.Length.ToString("0")
            Catch ex As Exception
            End Try
            Return "0"
        End Function

    End Class


    Partial Public Class WCFFileSystem
        Inherits BDPFileSystemBase


        ''' <summary>
        ''' Relies on WCF_Cliente.Iniciar having assigned mWCF_Cliente.
        ''' </summary>
        Public Overrides Function EnviarFicheroRemoto(RutaLocal As String, RutaRemota As String, NombreFichero As String) As Boolean
            Return mWCF_Cliente.EnviarFicheroRemoto(RutaLocal, RutaRemota, NombreFichero)
        End Function
    End Class
	

    Public Class WCF_Cliente

        ''' <summary>
        ''' When True, Iniciar returns success without creating a client, so TengoWCF stays False.
        ''' </summary>
        Public Shared ForzadoSinWCF As Boolean = False

        Public Shared Function Iniciar(C As ConexBdp, ByRef LicenciaDuplicada As Boolean) As String
            LicenciaDuplicada = False
            If ForzadoSinWCF Then Return ""

            Dim EsLocal As Boolean = C.EsConexionWcfLocal

            ' Only a local connection launches and waits for the server; a remote one goes
            ' straight to building the client.
            If EsLocal Then
                Dim i As Integer
                ' The process is looked up by name without the .exe extension; a server already answering on
                ' its port is not started again (under Mono a .NET program's process bears mono's name).
                If Process.GetProcessesByName("SvrWCF").Length < 1 AndAlso Not PuertoAbierto(C.WCF_IPconexion, C.WCF_PuertoConexion) Then
                    Dim Proceso As New Process
                    Proceso.StartInfo.UseShellExecute = False
                    Proceso.StartInfo.WindowStyle = ProcessWindowStyle.Minimized
                    Try
                        Process.Start(Rutas.Prog & "\SvrWCF.exe")
                    Catch
                        Return Traduc(6322) 'Fallo al lanzar la aplicación cliente del Servicio WCF
                    End Try
                    ' Three checks two seconds apart, up to about six seconds. If no break occurs,
                    ' the loop leaves i at 3, which the next test reads as failure.
                    For i = 0 To 2
                        If Process.GetProcessesByName("SvrWCF").Length > 0 Then Exit For
                        Threading.Thread.Sleep(2000)
                    Next
                    If i >= 3 Then Return Traduc(6326) 'No se ha podido lanzar la aplicación cliente del Servicio WCF
                End If
                ' Five port checks two seconds apart, up to about ten seconds. This runs even when
                ' the process was already running, and i = 5 after the loop means the port never
                ' answered.
                For i = 0 To 4
                    If PuertoAbierto(C.WCF_IPconexion, C.WCF_PuertoConexion) Then Exit For
                    Threading.Thread.Sleep(2000)
                Next
                If i >= 5 Then Return Traduc(6327) 'El servidor local del Servicio WCF no ha respondido a tiempo
            End If

            Dim Aplic = C.Lice_Aplicacion
            ' With a company id of "2", for example, the licence application name becomes
            ' Lice_Aplicacion & "-2"; "1" keeps the plain name. DameNuevoClienteWCF builds the
            ' same name.
            If CadenaEmpresaId() > "1" Then Aplic = C.Lice_Aplicacion & "-" & CadenaEmpresaId()
            ' mWCF_Cliente is assigned before communication starts, so it stays set even when the
            ' checks below fail, and TengoWCF then returns True.
            mWCF_Cliente = New ClsWCF_Cliente(C.WCF_IPconexion, C.WCF_PuertoConexion, C.Lice_IdMaquina, Aplic, C.Lice_IdLicencia, C.Lice_DescLicencia, C.ClienteBroadcast_PuertoConexion)
            Dim r As Integer = mWCF_Cliente.Iniciar_Comunicacion()
            ' The reply decides the result: 0 means the licence is in use elsewhere and raises
            ' LicenciaDuplicada, -3 means a bad licence, any other negative value means no
            ' contact, and a positive value returns "".
            If r = 0 Then
                LicenciaDuplicada = True
                Return Traduc(6328) 'Esta licencia está siendo empleada desde otra máquina
            End If
            If r < 0 Then
                If r = -3 Then
                    Return Traduc(19659) 'Licencia incorrecta
                Else
                    Return Traduc(20413) + "(SvrWCF.exe)" 'No se ha podido establecer comunicación con el servidor 
                End If
            End If
            Return ""

        End Function

        Public Shared Sub Finalizar()
            ' ConexBdp.Desbloquear runs even when no client was ever created.
            ConexBdp.Desbloquear()
            If mWCF_Cliente IsNot Nothing Then mWCF_Cliente.Cerrar_Comunicacion()
        End Sub

        Public Shared Function TengoWCF() As Boolean
            Return mWCF_Cliente IsNot Nothing
        End Function

        Public Shared Function Bloquear(CadBloqueo As String) As Boolean
            If mWCF_Cliente Is Nothing Then Return False
            ' Only a reply of exactly 1 counts as a granted lock; any other reply, or no client,
            ' gives False.
            If mWCF_Cliente.Bloquear_cadena(CadBloqueo) = 1 Then Return True
            Return False
        End Function

        Public Shared Function Desbloquear(cadbloqueo As String) As Boolean
            If mWCF_Cliente Is Nothing Then Return False
            If mWCF_Cliente.Desbloquear_cadena(cadbloqueo) = 1 Then Return True
            Return False
        End Function

        Public Shared Function PuertoAbierto(Host As String, Port As Integer) As Boolean
            ' Uses an IPv4 TCP connection attempt; a completed connect is the only sign the port
            ' is open. An unreachable host can block until the system's connect timeout.
            Dim SockTest As New Net.Sockets.Socket(Net.Sockets.AddressFamily.InterNetwork, Net.Sockets.SocketType.Stream, Net.Sockets.ProtocolType.Tcp)
            Try
                SockTest.Connect(Host, Port)
                SockTest.Close()
            Catch ex As Exception
                Return False
            End Try
            Return True
        End Function

        Public Shared Function ClienteBroadcast() As ISuscriptorNotificador
            If mWCF_Cliente IsNot Nothing Then Return mWCF_Cliente.Broadacaster
            Return Nothing
        End Function

        ''' <summary>
        ''' Builds an independent client with the same parameters as Iniciar but does not store it
        ''' in mWCF_Cliente. Any reply of zero or below returns Nothing, without distinguishing a
        ''' duplicate licence from a communication failure.
        ''' </summary>
        Public Shared Function DameNuevoClienteWCF(C As ConexBdp) As ClsWCF_Cliente
            Dim Aplic = C.Lice_Aplicacion
            If CadenaEmpresaId() > "1" Then Aplic = C.Lice_Aplicacion & "-" & CadenaEmpresaId()
            Dim cl As New ClsWCF_Cliente(C.WCF_IPconexion, C.WCF_PuertoConexion, C.Lice_IdMaquina, Aplic, C.Lice_IdLicencia, C.Lice_DescLicencia, C.ClienteBroadcast_PuertoConexion)
            Dim r As Integer = cl.Iniciar_Comunicacion()
            If r = 0 Then Return Nothing
            If r < 0 Then Return Nothing
            Return cl
        End Function

    End Class

    Public Interface IRutas
        Property xMarcas() As String
        Property xAplicaciones() As String
    End Interface

    Public Enum TipoDispositivo
        Completo
        Handy
        NoDispositivo
    End Enum

End Class
