Imports CapaUtil
Imports Nancy.Bootstrapper
Imports Nancy.Hosting.Self

#Region "ServicioDatosProcesos"

#Region "Controlador Procesos"

Partial Public Class ContextHolder
    ''' <summary>
    ''' The four fields below are declared here and are not read or written anywhere in this part of
    ''' the class.
    ''' </summary>
    Private _currentContext As ProductContext
    Private _settings As ConfigSettings
    Private _deliveryState As DeliveryState
    Private _lastContext As ProductContext

    ''' <summary>
    ''' The property is auto-implemented and read-only, so only a constructor of ContextHolder or
    ''' its hidden _Context backing field can set its value.
    ''' </summary>
    Public ReadOnly Property Context As ProductContext
End Class
#End Region

#End Region

Partial Public Class ExternalServiceHost
    Implements IBdpServicioExterno, IDisposable

    ''' <summary>
    ''' Configuracion sets this from the server configuration before anything else runs.
    ''' Configuracion uses it to build the host URI, and Iniciar uses it in its start message.
    ''' </summary>
    Protected _port As Integer
    Private ReadOnly _log As ILog
    ''' <summary>
    ''' Comes from the constructor and is only used to label the start and stop log messages.
    ''' </summary>
    Public ServiceName As String
    Private _disposed As Boolean
    ''' <summary>
    ''' Stays Nothing until Configuracion reaches the NancyHost construction. Iniciar calls Start on
    ''' it directly, so calling Iniciar first throws a NullReferenceException, which Iniciar catches
    ''' and returns as text.
    ''' </summary>
    Public Host As NancyHost
    Public _hostAddress As String

    ''' <summary>
    ''' Only stores the name and the log. No host or reservation exists until Configuracion is
    ''' called.
    ''' </summary>
    Public Sub New(ByVal nombreServicio As String, ByVal log As ILog)
        ServiceName = nombreServicio
        _log = log
    End Sub

    ''' <summary>
    ''' prConfiguracion must implement both INancyBootstrapper and IBdpServerBootstrapper. Both
    ''' casts run before the Try, so an InvalidCastException reaches the caller instead of coming
    ''' back as text. The same applies to a Nothing ConfigServer. On success this returns an empty
    ''' string, otherwise the exception message.
    ''' </summary>
    Public Function Configuracion(prConfiguracion As IConfiguracionServicioExterno) As String Implements IBdpServicioExterno.Configuracion
        Dim bootstrapper As INancyBootstrapper = CType(prConfiguracion, INancyBootstrapper)
        Dim configServidor As IConfiguracionServidorSeguro = CType(prConfiguracion, IBdpServerBootstrapper).ConfigServer
        ' The port is stored before the Try, so it keeps the new value even when a later step
        ' fails and Configuracion returns an error message.
        _port = configServidor.Puerto
        Try
            ' netsh http urlacl changes need an elevated process, so without admin rights no
            ' reservation is touched. The host then relies on whatever reservations already exist
            ' for the port. The reservations (and netsh) are Windows' own: elsewhere none is needed.
            If AppState.IsAdmin() AndAlso Environment.OSVersion.Platform = PlatformID.Win32NT Then
                ' The first of four deletes. All four run whatever the SSL setting is, so a
                ' reservation left from an earlier run with the other scheme or host is cleared
                ' before the matching one is added again. The exit code and output are never
                ' inspected, so deleting a reservation that does not exist goes unnoticed.
                Using proceso As New Process()
                    proceso.StartInfo.FileName = "netsh.exe"
                    proceso.StartInfo.Arguments = String.Format("http delete urlacl url=http://+:{0}/", configServidor.Puerto)
                    proceso.StartInfo.UseShellExecute = False
                    proceso.StartInfo.CreateNoWindow = True
                    proceso.StartInfo.RedirectStandardOutput = True
                    proceso.Start()
                    proceso.WaitForExit()
                End Using
                ' Removes the reservation for the loopback address, which is separate from the +
                ' wildcard entry.
                Using proceso As New Process()
                    proceso.StartInfo.FileName = "netsh.exe"
                    proceso.StartInfo.Arguments = String.Format("http delete urlacl url=http://127.0.0.1:{0}/", configServidor.Puerto)
                    proceso.StartInfo.UseShellExecute = False
                    proceso.StartInfo.CreateNoWindow = True
                    proceso.StartInfo.RedirectStandardOutput = True
                    proceso.Start()
                    proceso.WaitForExit()
                End Using
                ' The https counterpart of the first delete, needed when the previous
                ' configuration used SSL.
                Using proceso As New Process()
                    proceso.StartInfo.FileName = "netsh.exe"
                    proceso.StartInfo.Arguments = String.Format("http delete urlacl url=https://+:{0}/", configServidor.Puerto)
                    proceso.StartInfo.UseShellExecute = False
                    proceso.StartInfo.CreateNoWindow = True
                    proceso.StartInfo.RedirectStandardOutput = True
                    proceso.Start()
                    proceso.WaitForExit()
                End Using
                ' The https loopback delete completes the four forms: http and https, each for +
                ' and for 127.0.0.1.
                Using proceso As New Process()
                    proceso.StartInfo.FileName = "netsh.exe"
                    proceso.StartInfo.Arguments = String.Format("http delete urlacl url=https://127.0.0.1:{0}/", configServidor.Puerto)
                    proceso.StartInfo.UseShellExecute = False
                    proceso.StartInfo.CreateNoWindow = True
                    proceso.StartInfo.RedirectStandardOutput = True
                    proceso.Start()
                    proceso.WaitForExit()
                End Using
                ' Only the scheme that matches EsConexionSSL is added back. After this, the port
                ' has reservations for http only or for https only.
                If Not configServidor.EsConexionSSL Then
                    Using proceso As New Process()
                        proceso.StartInfo.FileName = "netsh.exe"
                        proceso.StartInfo.Arguments = String.Format("http add urlacl url=http://+:{0}/ user=Everyone", configServidor.Puerto)
                        proceso.StartInfo.CreateNoWindow = True
                        proceso.StartInfo.UseShellExecute = False
                        proceso.StartInfo.RedirectStandardOutput = True
                        proceso.Start()
                        proceso.WaitForExit()
                    End Using
                    Using proceso As New Process()
                        proceso.StartInfo.FileName = "netsh.exe"
                        ' The same reservation under the Spanish group name. Where the group is
                        ' called Everyone this add fails, and nothing checks the failure.
                        proceso.StartInfo.Arguments = String.Format("http add urlacl url=http://+:{0}/ user=Todos", configServidor.Puerto)
                        proceso.StartInfo.CreateNoWindow = True
                        proceso.StartInfo.UseShellExecute = False
                        proceso.StartInfo.RedirectStandardOutput = True
                        proceso.Start()
                        proceso.WaitForExit()
                    End Using
                    Using proceso As New Process()
                        proceso.StartInfo.FileName = "netsh.exe"
                        ' The loopback reservation is added as well, under both group names, to
                        ' match the pair of deletes above.
                        proceso.StartInfo.Arguments = String.Format("http add urlacl url=http://127.0.0.1:{0}/ user=Everyone", configServidor.Puerto)
                        proceso.StartInfo.CreateNoWindow = True
                        proceso.StartInfo.UseShellExecute = False
                        proceso.StartInfo.RedirectStandardOutput = True
                        proceso.Start()
                        proceso.WaitForExit()
                    End Using
                    Using proceso As New Process()
                        proceso.StartInfo.FileName = "netsh.exe"
                        proceso.StartInfo.Arguments = String.Format("http add urlacl url=http://127.0.0.1:{0}/ user=Todos", configServidor.Puerto)
                        proceso.StartInfo.CreateNoWindow = True
                        proceso.StartInfo.UseShellExecute = False
                        proceso.StartInfo.RedirectStandardOutput = True
                        proceso.Start()
                        proceso.WaitForExit()
                    End Using
                Else
                    ' The SSL branch mirrors the http one with https URLs. Only URL reservations
                    ' are added; no netsh command in this method binds a certificate to the port.
                    Using proceso As New Process()
                        proceso.StartInfo.FileName = "netsh.exe"
                        proceso.StartInfo.Arguments = String.Format("http add urlacl url=https://+:{0}/ user=Everyone", configServidor.Puerto)
                        proceso.StartInfo.CreateNoWindow = True
                        proceso.StartInfo.UseShellExecute = False
                        proceso.StartInfo.RedirectStandardOutput = True
                        proceso.Start()
                        proceso.WaitForExit()
                    End Using
                    Using proceso As New Process()
                        proceso.StartInfo.FileName = "netsh.exe"
                        proceso.StartInfo.Arguments = String.Format("http add urlacl url=https://+:{0}/ user=Todos", configServidor.Puerto)
                        proceso.StartInfo.CreateNoWindow = True
                        proceso.StartInfo.UseShellExecute = False
                        proceso.StartInfo.RedirectStandardOutput = True
                        proceso.Start()
                        proceso.WaitForExit()
                    End Using
                    Using proceso As New Process()
                        proceso.StartInfo.FileName = "netsh.exe"
                        proceso.StartInfo.Arguments = String.Format("http add urlacl url=https://127.0.0.1:{0}/ user=Everyone", configServidor.Puerto)
                        proceso.StartInfo.CreateNoWindow = True
                        proceso.StartInfo.UseShellExecute = False
                        proceso.StartInfo.RedirectStandardOutput = True
                        proceso.Start()
                        proceso.WaitForExit()
                    End Using
                    Using proceso As New Process()
                        proceso.StartInfo.FileName = "netsh.exe"
                        proceso.StartInfo.Arguments = String.Format("http add urlacl url=https://127.0.0.1:{0}/ user=Todos", configServidor.Puerto)
                        proceso.StartInfo.CreateNoWindow = True
                        proceso.StartInfo.UseShellExecute = False
                        proceso.StartInfo.RedirectStandardOutput = True
                        proceso.Start()
                        proceso.WaitForExit()
                    End Using
                End If
            End If
            ' With Nancy's default host configuration, localhost is rewritten to the + wildcard on
            ' start. That is why the + reservations above must exist for a non-admin process to
            ' listen. The host is only constructed here, and listening starts when Start is
            ' called.
            If Not configServidor.EsConexionSSL Then
                Host = New NancyHost(bootstrapper, New Uri() {New Uri(String.Format("http://localhost:{0}/", _port))})
                _log.AnyadirMensaje("Configurado Host: http://localhost:{0}/", _port)
            Else
                Host = New NancyHost(bootstrapper, New Uri() {New Uri(String.Format("https://localhost:{0}/", _port))})
                _log.AnyadirMensaje("Configurado Host: https://localhost:{0}/", _port)
            End If
        Catch ex As Exception
            ' Failures inside the Try are logged and returned as text rather than rethrown. Host
            ' keeps its previous value in that case.
            _log.AnyadirMensaje("Configurando: " & ex.Message.ToString())
            ' Host and the netsh reservations already applied are left as they are. The caller
            ' only receives the message.
            Return ex.Message.ToString()
        End Try
        ' Reached only when every step succeeded, including when the netsh block was skipped for
        ' lack of admin rights.
        Return ""
    End Function

    ''' <summary>
    ''' Starts listening on the host Configuracion built. "" when started, the error otherwise.
    ''' </summary>
    Public Function Iniciar() As String Implements IBdpServicioExterno.Iniciar
        Try
            ' Start is where the port is actually bound, so a missing or conflicting reservation
            ' surfaces here rather than in Configuracion.
            Host.Start()
            _log.AnyadirMensaje("Iniciado {0} en el puerto {1}", ServiceName, _port)
        Catch ex As Exception
            _log.AnyadirMensaje("Iniciando: " & ex.Message.ToString())
            Return ex.Message.ToString()
        End Try
        Return ""
    End Function

    ''' <summary>
    ''' Stops listening on the host Configuracion built and logs it. Returns "" on success and the
    ''' exception message otherwise.
    ''' </summary>
    Public Function Parar() As String Implements IBdpServicioExterno.Parar
        Try
            ' The null-conditional call lets Parar run before Configuracion without error. In that
            ' case it still logs the service as stopped and returns "".
            Host?.Stop()
            _log.AnyadirMensaje("Parado {0}", ServiceName)
        Catch ex As Exception
            _log.AnyadirMensaje("Parando: " & ex.Message.ToString())
            Return ex.Message.ToString()
        End Try
        Return ""
    End Function

    ''' <summary>
    ''' Disposes the host if one was built. The Host reference is not cleared, so it still points to
    ''' the disposed host afterwards.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Host?.Dispose()
        _disposed = True
    End Sub
End Class
