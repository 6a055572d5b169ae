' Installs the payment API. It finds an .exe in the given folder, runs it elevated and waits for
' it, then waits for the daemon process to disappear. Next it patches two values in a fixed
' config.json and restarts the Windows service so they apply. Each failed step shows a message box
' and returns False; True comes back only after the config file has been rewritten, even if the
' restart fails.
Imports System.ServiceProcess
Imports System.Text
Imports System.Management
Imports System.Threading

Friend Class InstaladorGlobalPayments
    ''' <summary>
    ''' Written as the quoted value of the "key" entry in config.json.
    ''' </summary>
    Private Const LEVEL_KEY As String = "86"

    Friend Shared Function Instalar(ByVal directorioInstalacion As String) As Boolean
        Try
            If Not My.Computer.FileSystem.DirectoryExists(directorioInstalacion) Then
                MessageBox.Show("GLOBAL PAYMENTS: NO SE ENCUENTRA EL DIRECTORIO DE INSTALACIÓN", InstaladorConfig.KdiAtencion, MessageBoxButtons.OK, MessageBoxIcon.Stop)
                Return False
            End If

            ' Buscamos el instalador lo aplicamos
            Dim ficheros As Collections.ObjectModel.ReadOnlyCollection(Of String) = My.Computer.FileSystem.GetFiles(directorioInstalacion)
            Dim exeInstalador As String = ""
            ' Keeps overwriting exeInstalador, so when several .exe files exist, the last one in
            ' GetFiles order is the one run.
            For Each fichero As String In ficheros
                If fichero.EndsWith(".exe", StringComparison.InvariantCultureIgnoreCase) = True Then
                    exeInstalador = fichero
                End If
            Next

            If exeInstalador = "" Then
                MessageBox.Show("GLOBAL PAYMENTS: NO SE ENCUENTRA NINGÚN INSTALADOR", InstaladorConfig.KdiAtencion, MessageBoxButtons.OK, MessageBoxIcon.Stop)
                Return False
            End If

            ' Ejecutamos el exe y esperamos a que termine la instalación
            Dim result As String = EsperaShellConVentana(exeInstalador, "")
            ' A non-empty result is either an exception message or "ERROR CODE:n" built from the
            ' installer's exit code.
            If result <> "" Then
                MessageBox.Show($"ERROR INSTALANDO API GLOBAL PAYMENTS:  {result}", InstaladorConfig.KdiAtencion, MessageBoxButtons.OK, MessageBoxIcon.Stop)
                Return False
            End If

            ' Esperamos 3 segundos y a que se cierre el daemon
            Thread.Sleep(3000)
            Dim listaProcesos As List(Of String) = ListaProcesosComercia()
            ' Re-queries the process list through WMI on each pass, with a 1 ms pause between
            ' passes. There is no timeout: it loops for as long as any matching daemon path is
            ' found.
            While DaemonComerciaActivo()
                Thread.Sleep(1)
            End While

            ' Modificamos el config.json para poner el SSL a false y la KEY estándar del nivel
            Dim fichConfig = "C:\Comercia\InStorePaymentApi\config.json"
            If Not My.Computer.FileSystem.FileExists(fichConfig) Then
                MessageBox.Show($"GLOBAL PAYMENTS: NO SE ENCUENTRA EL FICHERO config.json", InstaladorConfig.KdiAtencion, MessageBoxButtons.OK, MessageBoxIcon.Stop)
                Return False
            End If

            Dim json As String = My.Computer.FileSystem.ReadAllText(fichConfig, Encoding.UTF8)
            ' Plain text edits rather than JSON parsing. Both values are written as quoted
            ' strings, so SSL ends up as the string "False", not a JSON boolean.
            json = ModificaVariableValorJson(json, "key", LEVEL_KEY)
            json = ModificaVariableValorJson(json, "SSL", "False")

            Dim buffer As Byte() = Encoding.UTF8.GetBytes(json)
            ' Append is False, so the file is overwritten; Encoding.UTF8.GetBytes adds no
            ' byte-order mark.
            My.Computer.FileSystem.WriteAllBytes(fichConfig, buffer, False)

            ' Reiniciamos el servicio de Windows de Global Payment para que se apliquen los cambios
            Dim existe = False
            ' A False result covers a missing service and a timeout alike, and either leads to the
            ' reboot warning; the existe output is not read here.
            Dim reiniciado As Boolean = ReiniciarServicio("InStore-Payment-Api", existe)
            If reiniciado Then
                MessageBox.Show($"GLOBAL PAYMENTS: SERVICIO INSTALADO", InstaladorConfig.KdiAtencion, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                MessageBox.Show($"GLOBAL PAYMENTS: SERVICIO INSTALADO. DEBE REINICIAR LA MÁQUINA PARA APLICAR LOS CAMBIOS", InstaladorConfig.KdiAtencion, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If

            Return True
        Catch ex As Exception
            MessageBox.Show($"ERROR INSTALANDO API GLOBAL PAYMENTS:  {ex.Message}", InstaladorConfig.KdiAtencion, MessageBoxButtons.OK, MessageBoxIcon.Stop)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Finds the text `"variable":` (case-sensitive, with no space before the colon), takes
    ''' everything up to and including the next comma, and replaces every occurrence of that text
    ''' with the new pair. If the name is absent, inicio is -1 and IndexOf throws
    ''' ArgumentOutOfRangeException, which Instalar catches.
    ''' </summary>
    Private Shared Function ModificaVariableValorJson(ByVal jsonData As String, ByVal variable As String, ByVal valor As String) As String
        ' Buscamos la variable en el JSON
        Dim inicio As Integer = jsonData.IndexOf($"""{variable}"":")
        Dim fin As Integer = jsonData.IndexOf(",", inicio)
        ' Example: in `{"key": "12", "SSL": true}` the slice is `"key": "12",` and becomes `"key":
        ' "86",`.
        Dim linea As String = jsonData.Substring(inicio, fin - inicio + 1)

        Dim nuevaLinea As String = $"""{variable}"": ""{valor}"","
        jsonData = jsonData.Replace(linea, nuevaLinea)

        Return jsonData
    End Function

    ''' <summary>
    ''' Waits up to 30 seconds for each state in turn: running, then stopped after Stop, then
    ''' running after Start. Any exception, including a timeout or a service that does not exist,
    ''' sets Existe False and makes the result False.
    ''' </summary>
    Private Shared Function ReiniciarServicio(ByVal NombreServicio As String, ByRef Existe As Boolean) As Boolean
        Dim estado As ServiceControllerStatus
        Dim espera As New TimeSpan(0, 0, 30)

        Using sC As ServiceController = New ServiceController(NombreServicio)
            Try
                sC.WaitForStatus(ServiceControllerStatus.Running, espera)
                sC.Stop()
                sC.WaitForStatus(ServiceControllerStatus.Stopped, espera)
                sC.Start()
                sC.WaitForStatus(ServiceControllerStatus.Running, espera)
                estado = sC.Status
                Existe = True
            Catch ex As Exception
                estado = ServiceControllerStatus.Stopped
                Existe = False
            End Try
        End Using

        Return (estado = ServiceControllerStatus.Running)
    End Function

    ''' <summary>
    ''' Runs the file through the shell with the "runas" verb, so Windows asks for elevation. It
    ''' polls every 250 ms and pumps messages so the UI stays responsive. It returns "" for exit
    ''' code 0, "ERROR CODE:n" for any other code, or the exception message, for example when the
    ''' elevation prompt is declined.
    ''' </summary>
    Private Shared Function EsperaShellConVentana(ByVal sCmd As String, ByVal sArguments As String) As String
        Dim exitCode As Integer
        Try
            Using myProc As Process = New Process()
                myProc.StartInfo.Verb = "runas"
                myProc.StartInfo.FileName = sCmd
                myProc.StartInfo.Arguments = sArguments
                myProc.StartInfo.WindowStyle = ProcessWindowStyle.Normal
                myProc.StartInfo.UseShellExecute = True
                myProc.Start()

                Do Until myProc.HasExited()
                    System.Threading.Thread.Sleep(250)
                    Application.DoEvents()
                Loop
                exitCode = myProc.ExitCode
            End Using
        Catch ex As Exception
            Return ex.Message
        End Try

        If exitCode <> 0 Then
            Return "ERROR CODE:" & exitCode
        Else
            Return ""
        End If
    End Function

    ''' <summary>
    ''' True as soon as any listed executable path ends in "Daemon.exe", compared without regard to
    ''' case.
    ''' </summary>
    Private Shared Function DaemonComerciaActivo() As Boolean
        Dim listaProcesos As List(Of String) = ListaProcesosComercia()
        For Each nombreProceso As String In listaProcesos
            If nombreProceso.EndsWith("Daemon.exe", StringComparison.InvariantCultureIgnoreCase) Then
                Return True
            End If
        Next

        Return False
    End Function

    ''' <summary>
    ''' Asks BelsaNor.InfoProcesos for processes matching the label "Comercia" and the extra filter
    ''' "InStorePaymentApi". Each result is wrapped in the CIMV2 Process class only to read its
    ''' ExecutablePath, and the wrapper is disposed at once.
    ''' </summary>
    Private Shared Function ListaProcesosComercia() As List(Of String)
        Dim listaEtiquetas As New Generic.List(Of String) From {"Comercia"}
        Dim listaFiltrosExtra As New Generic.List(Of String) From {"InStorePaymentApi"}
        Dim listaProcesos As New Generic.List(Of String)
        Dim listaM As List(Of ManagementObject) = BelsaNor.InfoProcesos.ListaManagementFiltrada(listaEtiquetas, listaFiltrosExtra)
        For Each P As ManagementObject In listaM
            Using pVb As New BelsaNor.ROOT.CIMV2.Process(P)
                listaProcesos.Add(pVb.ExecutablePath)
            End Using
        Next

        Return listaProcesos
    End Function

End Class
