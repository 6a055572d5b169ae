Imports System.ServiceProcess
Imports System.Security.Cryptography.X509Certificates
Imports System.Runtime.InteropServices
Imports System.Security.AccessControl
Imports System.Security.Principal
Imports System.Net
Imports Traducs.Traducs
''' <summary>
''' Shared helpers that prepare an SSL listener on Windows. They load a certificate file with its
''' password, check its validity dates, make sure its DNS name is in the hosts file, install it in
''' the LocalMachine AuthRoot store and bind it to an ip:port through netsh http sslcert. Each
''' public method returns an empty string on success and error text otherwise.
''' </summary>
Public Class BdpSocketCertificates


    ''' <summary>
    ''' Application id written into every netsh binding this class adds and searched for in netsh
    ''' show output. A binding on the same ip:port that lacks it is reported as an error rather than
    ''' replaced.
    ''' </summary>
    Private Const AppIdGuid As String = "f0146fda-2d71-4200-a559-1d9da02c82b9"
    ''' <summary>
    ''' Comprueba si un certificado esta instalado correctamente.
    ''' </summary>
    Public Shared Function ComprobarCertificado(ByVal Config As RenverelSocketConfigServer) As String
        Dim Certificado As X509Certificate2
        Try
            ' The key is loaded into the machine key set and persisted, with the same flags used
            ' when binding. The check therefore loads the certificate the same way the binding
            ' will.
            Certificado = New X509Certificate2(Config.CertificatePath, Config.CertificatePassword, X509KeyStorageFlags.MachineKeySet Or X509KeyStorageFlags.Exportable Or X509KeyStorageFlags.PersistKeySet)
        Catch ex As Exception
            Return String.Format(Traduc(19471), ex.Message)
        End Try
        ' Comprobacion de fechas
        Dim Ahora As DateTime = DateTime.Now
        ' NotBefore and NotAfter are local times, so comparing them with DateTime.Now keeps both
        ' sides in the same time zone.
        If Ahora < Certificado.NotBefore OrElse Ahora > Certificado.NotAfter Then
            Return Traduc(19465)
        End If
        ' Comprovacion de host-list
        Dim sErrorHosList As String = BdpSocketCertificates.CheckHostList(Certificado.GetNameInfo(X509NameType.DnsName, False))
        If sErrorHosList <> "" Then
            Return sErrorHosList
        End If
        Return ""
    End Function


    ''' <summary>
    ''' Returns "" when the name is already the second field of some hosts line. Otherwise, and only
    ''' for an administrator, it appends a loopback entry for the name.
    ''' </summary>
    Public Shared Function CheckHostList(NombreDominio As String) As String
        Dim NombreArchivo As String = Environment.SystemDirectory & "\drivers\etc\hosts"
        Dim Contents As String = ""
        If My.Computer.FileSystem.FileExists(NombreArchivo) Then
            Contents = My.Computer.FileSystem.ReadAllText(NombreArchivo)
            Dim Lines() As String = Contents.Split(New String() {vbCrLf}, StringSplitOptions.RemoveEmptyEntries)

            For Each sLine In Lines
                Dim Words() As String = sLine.Split(New String() {vbTab, " "}, StringSplitOptions.RemoveEmptyEntries)
                ' At least two fields are needed; a bare address or a blank line is skipped.
                If Words.GetUpperBound(0) >= 1 Then
                    If Words(1) = NombreDominio Then
                        Return ""
                    End If
                End If
            Next
        End If
        ' Nueva entrada
        My.User.InitializeWithWindowsUser()
        ' Editing the hosts file is attempted only when the current Windows user is in the
        ' built-in Administrators role; anyone else gets an error string.
        If Not My.User.IsInRole(ApplicationServices.BuiltInRole.Administrator) Then
            Return Traduc(19466)
        End If
        Dim NewLine As String = "127.0.0.1" & vbTab & NombreDominio
        ' If the file is missing or does not end with CRLF, the entry is prefixed with CRLF so it
        ' starts on its own line. A missing file leaves Contents as "", so it gets the prefix too.
        If Not Contents.EndsWith(vbCrLf) Then
            NewLine = vbCrLf & NewLine
        End If
        Try
            ' The True argument appends rather than overwrites.
            My.Computer.FileSystem.WriteAllText(NombreArchivo, NewLine, True)
        Catch ex As Exception
            Return String.Format(Traduc(19473), ex.Message)
        End Try
        Return ""
    End Function


    ''' <summary>
    ''' Steps run in a fixed order: configuration checks, load, date check, store install, read the
    ''' port binding, delete, then add. The first failure returns its text. sStoreName is always
    ''' "AuthRoot", even on early return, while CertHash is filled only when every step succeeds.
    ''' </summary>
    Public Shared Function AsociarCertificadoSSL_ToPort(ByVal Config As RenverelSocketConfigServer, ByRef sStoreName As String, ByRef CertHash As String) As String
        Dim sError As String
        sStoreName = "AuthRoot"
        CertHash = ""
        ' Chequeos
        If Not Config.EsConexionSSL Then Return ""
        If Environment.OSVersion.Version.Major < 6 Then
            Return Traduc(19467)
        End If
        If Config.CertificatePath Is Nothing OrElse Config.CertificatePath = "" Then
            Return Traduc(19468)
        End If
        If Not My.Computer.FileSystem.FileExists(Config.CertificatePath) Then
            Return Traduc(19469)
        End If
        If Config.CertificatePassword Is Nothing OrElse Config.CertificatePassword = "" Then
            Return Traduc(19470)
        End If

        ' Cargamos el certificado
        Dim Certificado As X509Certificate2
        Try
            Certificado = New X509Certificate2(Config.CertificatePath, Config.CertificatePassword, X509KeyStorageFlags.MachineKeySet Or X509KeyStorageFlags.Exportable Or X509KeyStorageFlags.PersistKeySet)
        Catch ex As Exception
            Return String.Format(Traduc(19471), ex.Message)
        End Try

        ' Comprobacion de fechas
        Dim Ahora As DateTime = DateTime.Now
        If Ahora < Certificado.NotBefore OrElse Ahora > Certificado.NotAfter Then
            Return Traduc(19465)
        End If

        ' Instalamos el certificado en el Store
        Dim Store As New X509Store(StoreName.AuthRoot, StoreLocation.LocalMachine)
        ' The certificate is added only when no certificate with its thumbprint is already
        ' present.
        If Not _CertificadoEstaInstalado(Certificado, Store) Then
            sError = _CertificadoAlmacenInstalar(Certificado, Store)
            If sError <> "" Then
                Return sError
            End If
        End If

        ' Averiguamos si está instalado a nivel de puerto
        Dim DesasociarCertificado As Boolean
        Dim AsociarCertificado As Boolean
        sError = _CertificadoPuertoLeer(Certificado, Config, DesasociarCertificado, AsociarCertificado)
        If sError <> "" Then
            Return sError
        End If

        ' Desasociamos el certificado del puerto
        If DesasociarCertificado Then
            sError = _CertificadoPuertoDesasociar(Certificado, Config)
            If sError <> "" Then
                Return sError
            End If
        End If

        ' Asociamos el certificado al puerto
        If AsociarCertificado Then
            sError = _CertificadoPuertoAsociar(Certificado, Config)
            If sError <> "" Then
                Return sError
            End If
        End If

        CertHash = Certificado.GetCertHashString
        Return ""
    End Function


    ''' <summary>
    ''' Matches by thumbprint with validOnly False, so an expired or untrusted copy still counts as
    ''' installed. Any match returns True.
    ''' </summary>
    Private Shared Function _CertificadoEstaInstalado(ByVal Certificado As X509Certificate2, ByVal Store As X509Store) As Boolean
        Store.Open(OpenFlags.ReadWrite)
        Dim CertCollection As X509Certificate2Collection = Store.Certificates.Find(X509FindType.FindByThumbprint, Certificado.GetCertHashString, False)
        Dim ret As Boolean
        For Each cert In CertCollection
            ret = True
        Next
        Store.Close()
        Return ret
    End Function


    ''' <summary>
    ''' bOpened makes sure the store is closed on both the success path and the failure path.
    ''' </summary>
    Private Shared Function _CertificadoAlmacenInstalar(ByVal Certificado As X509Certificate2, ByVal Store As X509Store) As String
        Dim bOpened As Boolean
        Try
            Store.Open(OpenFlags.ReadWrite)
            bOpened = True
            Store.Add(Certificado)
            Store.Close()
            bOpened = False
        Catch ex As Exception
            If bOpened Then
                Store.Close()
                bOpened = False
            End If
            Return String.Format(Traduc(19474), ex.Message)
        End Try
        Return ""
    End Function


    Private Shared Function _CertificadoAlmacenDesinstalar(ByVal Certificado As X509Certificate2, ByVal Store As X509Store) As String
        Dim bOpened As Boolean
        Try
            Store.Open(OpenFlags.ReadWrite)
            bOpened = True
            Store.Remove(Certificado)
            Store.Close()
            bOpened = False
        Catch ex As Exception
            If bOpened Then
                Store.Close()
                bOpened = False
            End If
            Return String.Format(Traduc(19475), ex.Message)
        End Try
        Return ""
    End Function


    ''' <summary>
    ''' Outcomes: if netsh show exits non-zero, only add runs. If it exits 0 with the app id and the
    ''' same hash, nothing runs. If it exits 0 with the app id and another hash, delete then add
    ''' run. If it exits 0 without the app id, an error is returned.
    ''' </summary>
    Private Shared Function _CertificadoPuertoLeer(ByVal Certificado As X509Certificate2, ByVal Config As RenverelSocketConfigServer, ByRef DesasociarCertificado As Boolean, ByRef AsociarCertificado As Boolean) As String
        Dim netsh As New System.Diagnostics.Process
        DesasociarCertificado = False
        ' These defaults cover a show that fails, for example when no binding exists for that
        ' ip:port; only the add step then runs.
        AsociarCertificado = True
        Try
            ' Leemos la info
            Dim IpPort As String = String.Format("{0}:{1}", _GetIp(Config), Config.Puerto)
            netsh.StartInfo.FileName = "netsh.exe"
            netsh.StartInfo.Arguments = String.Format("http show sslcert ipport={0}", IpPort)
            netsh.StartInfo.UseShellExecute = False
            netsh.StartInfo.CreateNoWindow = True
            netsh.StartInfo.RedirectStandardOutput = True
            netsh.Start()
            netsh.WaitForExit()
            ' The output is uppercased, so searching for the app id and the hash ignores case.
            Dim sTexto As String = netsh.StandardOutput.ReadToEnd.ToUpper
            If netsh.ExitCode = 0 Then
                ' Si devuelve código de error puede ser porque no hay nada o porque ha leido pero nadie lo ha desasociado
                ' Comprobaciones
                If Not sTexto.Contains(AppIdGuid.ToUpper) Then
                    Return Traduc(19472)
                End If
                If sTexto.Contains(Certificado.GetCertHashString.ToUpper) Then
                    ' El certificado coincide, no tenemos que hacer nada
                    DesasociarCertificado = False
                    AsociarCertificado = False
                Else
                    ' El certificado NO coincide, hay que desasociarlo y asociar el nuevo
                    DesasociarCertificado = True
                    AsociarCertificado = True
                End If
            End If
        Catch ex As Exception
            Return String.Format(Traduc(19476), ex.Message)
        Finally
            netsh.Dispose()
        End Try
        Return ""
    End Function


    Private Shared Function _CertificadoPuertoAsociar(ByVal Certificado As X509Certificate2, ByVal Config As RenverelSocketConfigServer) As String
        Dim netsh As New System.Diagnostics.Process
        Try
            netsh.StartInfo.FileName = "netsh.exe"
            netsh.StartInfo.Arguments = String.Format("http add sslcert ipport={0}:{1} certstorename=AuthRoot certhash={2} appid={{{3}}}", _GetIp(Config), Config.Puerto, Certificado.GetCertHashString, AppIdGuid)
            netsh.StartInfo.CreateNoWindow = True
            netsh.StartInfo.UseShellExecute = False
            netsh.StartInfo.RedirectStandardOutput = True
            netsh.Start()
            netsh.WaitForExit()
            Dim sOutput = netsh.StandardOutput.ReadToEnd.ToUpper
            If netsh.ExitCode <> 0 Then
                ' On failure the error text carries netsh's uppercased output.
                Return String.Format(Traduc(19477), sOutput)
            End If
        Catch ex As Exception
            Return String.Format(Traduc(19478), ex.Message)
        Finally
            netsh.Dispose()
        End Try
        Return ""
    End Function


    Private Shared Function _CertificadoPuertoDesasociar(ByVal Certificado As X509Certificate2, ByVal Config As RenverelSocketConfigServer) As String
        Dim netsh As New System.Diagnostics.Process
        Try
            netsh.StartInfo.FileName = "netsh.exe"
            netsh.StartInfo.Arguments = String.Format("http delete sslcert ipport={0}:{1}", _GetIp(Config), Config.Puerto)
            netsh.StartInfo.UseShellExecute = False
            netsh.StartInfo.CreateNoWindow = True
            netsh.StartInfo.RedirectStandardOutput = True
            netsh.Start()
            netsh.WaitForExit()
            Dim sOutput = netsh.StandardOutput.ReadToEnd
            If netsh.ExitCode <> 0 Then
                ' Unlike the add step, this error text carries netsh's exit code rather than its
                ' output.
                Return String.Format(Traduc(19479), netsh.ExitCode)
            End If
        Catch ex As Exception
            Return String.Format(Traduc(19480), ex.Message)
        Finally
            netsh.Dispose()
        End Try
        Return ""
    End Function


    Private Shared Function _GetIp(ByVal Config As RenverelSocketConfigServer) As String
        If Config.IpAddress Is IPAddress.Any Then
            Return "0.0.0.0"
        End If
        Return Config.IpAddress.ToString
    End Function


End Class
