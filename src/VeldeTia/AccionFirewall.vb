' Queues firewall openings for programs or ports and applies them in one batch through netsh.
' Add_AplicacionDeLista, Add_Aplicacion and Add_Puerto only append entries to the shared
' module-level list. Nothing touches the firewall until Ejecutar_AccionesPendientes runs: it first
' tries to start the Windows firewall service, then runs one netsh command per entry and empties
' the list. Port rules are added through advfirewall only when no rule with that name is found,
' while program entries use the netsh firewall allowedprogram command. Errors from netsh are
' swallowed, so callers get no result.
Imports System.Threading
Imports System.Windows.Forms
Imports BelsaNor

Public Module AccionFirewall
    ''' <summary>
    ''' An entry counts as a program rule when RutaPrograma is non-empty and as a port rule
    ''' otherwise; the fields it does not use stay as empty strings.
    ''' </summary>
    Public Structure clsAccionFirewall
        Dim NombreAccion As String
        Dim RutaPrograma As String
        Dim NumeroPuerto As String
        Dim ProtocoloPuerto As String
    End Structure

    ''' <summary>
    ''' Pending entries kept across calls until Ejecutar_AccionesPendientes clears them.
    ''' </summary>
    Private ListaAccionesFirewall As New List(Of clsAccionFirewall)

    ''' <summary>
    ''' Asignar acceso al Firewall para un determinado programa. 
    ''' Se comprobara que RutaProgama.EndsWith(CadenaIdentificacionPrograma)
    ''' </summary>
    ''' <param name="RutaPrograma">Ruta del programa que contiene el nombre del instalable</param>
    ''' <param name="Lista">Coleccion de programas por los que podría finalizar la ruta de Ruta programa</param>
    ''' <remarks>Ejemplo: Add_AplicacionDeLista("C:\Test\Very Important-1.exe", {"IMPORTANT-1.EXE", "IMPORTANT-2.EXE"})</remarks>
    Public Sub Add_AplicacionDeLista(RutaPrograma As String, Lista As List(Of String))
        ' Both sides are uppercased, so the match ignores case, and only .EXE paths are
        ' considered. At most one entry is queued even if several list items match. Example:
        ' "C:\Test\Very Important-1.exe" with "important-1.exe" queues the name "C:\TEST\VERY
        ' IMPORTANT-1.EXE" together with the original path.
        Dim CadenaProgramaInstalable As String = RutaPrograma.ToUpper
        If CadenaProgramaInstalable.EndsWith(".EXE") Then
            For Each TestPrograma In Lista
                TestPrograma = TestPrograma.ToUpper
                If CadenaProgramaInstalable.EndsWith(TestPrograma) Then
                    Add_Aplicacion(CadenaProgramaInstalable, RutaPrograma)
                    Exit For
                End If
            Next
        End If

    End Sub

    Public Sub Add_Aplicacion(NombreAccion As String, RutaPrograma As String)
        Dim AccionFirewall As New clsAccionFirewall

        AccionFirewall.NombreAccion = NombreAccion
        AccionFirewall.RutaPrograma = RutaPrograma
        AccionFirewall.NumeroPuerto = ""
        AccionFirewall.ProtocoloPuerto = ""
        ListaAccionesFirewall.Add(AccionFirewall)

    End Sub

    Public Sub Add_Puerto(NombreAccion As String, NumeroPuerto As String, ProtocoloPuerto As String)
        Dim AccionFirewall As New clsAccionFirewall

        AccionFirewall.NombreAccion = NombreAccion
        AccionFirewall.RutaPrograma = ""
        AccionFirewall.NumeroPuerto = NumeroPuerto
        AccionFirewall.ProtocoloPuerto = ProtocoloPuerto
        ListaAccionesFirewall.Add(AccionFirewall)

    End Sub

    Public Function ServicioFirewallWindowsArrancar() As Boolean
        Dim ServicioArrancado As Boolean = False
        ' MpsSvc is tried first and SharedAccess only if that call fails; the result is True when
        ' either start call reports success.
        If AccionWindowsServices.ArrancarServicio("MpsSvc", ServicioArrancado) Then
            Return True
        End If
        If AccionWindowsServices.ArrancarServicio("SharedAccess", ServicioArrancado) Then
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' Configura el Firewall. 
    ''' </summary>
    Public Sub Ejecutar_AccionesPendientes()
        ' The start result is ignored, so the netsh commands are attempted either way.
        ServicioFirewallWindowsArrancar()
        For Each AccionFirewall In ListaAccionesFirewall
            If AccionFirewall.RutaPrograma <> "" Then
                _configurar_FirewallAplicacion(AccionFirewall.NombreAccion, AccionFirewall.RutaPrograma)
            Else
                _configurar_FirewallPuerto(AccionFirewall.NombreAccion, AccionFirewall.NumeroPuerto, AccionFirewall.ProtocoloPuerto)
            End If
        Next
        ' Because of the clear, a second call does nothing unless new entries have been queued.
        ListaAccionesFirewall.Clear()

    End Sub

    ''' <summary>
    ''' Values are placed inside double-quoted netsh arguments, where an embedded quote would end
    ''' the argument early, so quotes are removed; Nothing becomes an empty string.
    ''' </summary>
    Private Function SinComillas(Valor As String) As String
        If Valor Is Nothing Then Return ""
        Return Valor.Replace("""", "")
    End Function

    Private Sub _configurar_FirewallPuerto(NombreAccion As String, NumeroPuerto As String, ProtocoloPuerto As String)
        Try
            'Manual: WinSrv2008_GuiaDeConfiguracionFirewallParaSQLExpress.pdf'
            'Impresentable para Windows 7/8/10.-
            If ExisteReglaFirewal(NombreAccion) = False Then
                ' Shell starts netsh hidden and returns without waiting, so the rule may not exist
                ' yet when this method returns.
                Shell(String.Format("netsh advfirewall firewall add rule name= ""{0}"" dir=in action=allow  protocol={1} localport={2}", SinComillas(NombreAccion), ProtocoloPuerto, NumeroPuerto), vbHide)
            End If

        Catch ex As Exception
        End Try
    End Sub

    Private Sub _configurar_FirewallAplicacion(NombreAccion As String, RutaPrograma As String)
        ' Unlike the port case, there is no existence check here; netsh receives the program path
        ' first and the rule name second.
        Try
            'Manual: SistemaOperativoWindowsServer.chm / .etc\Configuration details.htm
            Shell(String.Format("netsh firewall set allowedprogram ""{0}"" ""{1}"" ENABLE", SinComillas(RutaPrograma), SinComillas(NombreAccion)), vbHide)

        Catch ex As Exception
        End Try
    End Sub

    Private Function ExisteReglaFirewal(NombreAccion As String) As Boolean
        Try
            'Manual para Windows 7-8-10: consultar 'https://www.synopsys.com/blogs/software-security/configure-windows-7-firewall-from-command-line/'
            'Show all existing rules: netsh advfirewall firewall show rule name=all'
            'https://technet.microsoft.com/es-es/library/dd734783(v=ws.10).aspx
            Using Procesoimicial As New Process
            Procesoimicial.StartInfo.FileName = "netsh"
            Procesoimicial.StartInfo.Arguments = String.Format("advfirewall firewall show rule name=""{0}""", SinComillas(NombreAccion))
            ' Redirecting standard output requires UseShellExecute to be False.
            Procesoimicial.StartInfo.UseShellExecute = False
            Procesoimicial.StartInfo.RedirectStandardOutput = True
            Procesoimicial.StartInfo.CreateNoWindow = True

            Procesoimicial.Start()
            Dim Contador As Integer = 0
            ' Polls every 250 ms for at most 9 rounds (Contador 0 through 8, about 2.25 s) while
            ' pumping UI messages; ReadToEnd then still waits for the output stream to close.
            Do While (Not Procesoimicial.HasExited) AndAlso (Contador <= 2000 \ 250)
                Thread.Sleep(250)
                Application.DoEvents()
                Contador += 1

            Loop
            Dim respuesta As String = Procesoimicial.StandardOutput.ReadToEnd
            If Not String.IsNullOrEmpty(respuesta) Then
                ' This is a case-sensitive substring test of the unstripped name against netsh's
                ' listing, so a rule whose name contains this one also counts; any exception
                ' yields False.
                If respuesta.Contains(NombreAccion) Then
                    Return True
                End If
            End If
            End Using

        Catch ex As Exception
        End Try

        Return False
    End Function

End Module
