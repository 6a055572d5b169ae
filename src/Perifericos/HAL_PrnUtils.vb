' Keeps a process-wide map from the UNC share paths of printers shared by this machine to their
' local printer names, and connects missing network printers in the background.
' InicializaListaImpresoras builds the map lazily from a WMI query of shared Win32_Printer
' entries, and ActualizaListaImpresorasShared rebuilds it after each successful connection.
' TraduceNombreDeRED looks a path up in that map and falls back to the input. ConectaImpresoraRED
' records each UNC path once, skips paths already mapped or installed, and otherwise starts a
' thread that runs printui to add the connection. All reads and writes of both collections are
' done under ObjetoBloqueo.
Imports System.Collections.Generic
Imports System.Management
Imports System.Threading
Imports Microsoft.VisualBasic
Imports System.Drawing.Printing

Public Class HAL_PrnUtils


#Region "Gestion de los descriptores SHARED"


    ''' <summary>
    ''' Keys are "\\server\share" strings and values are the printer's Name property; stays Nothing
    ''' until the first InicializaListaImpresoras call.
    ''' </summary>
    Private Shared ListaImpresorasRedCompartidas As Dictionary(Of String, String)
    Private Shared ObjetoBloqueo As New Object
    Private Shared ListaImpresorasProcesadas As New List(Of String) ' Se actualiza en un thread distinto, vamos a garantizar que sólo se conecta la impresora 1 vez.

    ''' <summary>
    ''' Lookup uses the dictionary's default comparer, so it is case-sensitive: "\\SRV\Caja" does
    ''' not match a key "\\srv\caja". Nothing, empty and unmatched input come back unchanged.
    ''' </summary>
    Public Shared Function TraduceNombreDeRED(ByVal DireccionRedImpre As String) As String
        If DireccionRedImpre Is Nothing OrElse DireccionRedImpre = "" Then Return DireccionRedImpre

        InicializaListaImpresoras()

        Try

        
        SyncLock ObjetoBloqueo
            If ListaImpresorasRedCompartidas.ContainsKey(DireccionRedImpre) Then
                Return ListaImpresorasRedCompartidas(DireccionRedImpre)
            End If
        End SyncLock

        Catch ex As Exception

        End Try

        ' No hay coincidencia en el mapeos de impresoras remotas, probamos con las impresoras locales
        Return DireccionRedImpre
    End Function

    Public Shared Sub ConectaImpresoraRED(ByVal DireccionRedImpre As String)

        If DireccionRedImpre Is Nothing OrElse DireccionRedImpre = "" Then Exit Sub
        If DireccionRedImpre.StartsWith("\\") = False Then Exit Sub 'No puedo ver si esta conectada, y la instalación de drivers seria por cuenta del proveedor.

        InicializaListaImpresoras()

        Try

            SyncLock ObjetoBloqueo
                ' The path is recorded before the installed checks and entries are never removed,
                ' so each path is examined at most once per process, even if its connection later
                ' fails.
                If ListaImpresorasProcesadas.Contains(DireccionRedImpre) Then Exit Sub
                ListaImpresorasProcesadas.Add(DireccionRedImpre)

                If ListaImpresorasRedCompartidas.ContainsKey(DireccionRedImpre) Then Exit Sub ' Ya instalada

                ' Validamos si ya está instalada la impresora localmente.
                For Each sVar As String In PrinterSettings.InstalledPrinters
                    ' Leaving the Sub from inside SyncLock still releases the lock.
                    If sVar = DireccionRedImpre Then Exit Sub ' Ya instalada
                Next
            End SyncLock

        Catch ex As Exception

        End Try

        ' NO está instalada, la instalamos.
        Dim hActualizarImpresoras As New System.Threading.Thread(AddressOf ConectaImpresoraEnRed)
        ' An exception during the checks above falls through to here and still starts the
        ' connection thread; the thread runs outside the lock, so its wait of up to 30 seconds
        ' does not block lookups.
        hActualizarImpresoras.Start(DireccionRedImpre)


    End Sub


    Private Shared Sub ConectaImpresoraEnRed(ByVal DireccionRedImpre As Object)
        Dim res As Integer

        Try
            ' Quotes are stripped so the path cannot end the quoted /n argument early. With Wait
            ' set, Shell returns 0 when the process ends within the 30000 ms timeout, so a
            ' non-zero result means it was still running.
            res = Shell(String.Format("rundll32 printui.dll,PrintUIEntry /in /n ""{0}""", DireccionRedImpre.ToString().Replace("""", "")), AppWinStyle.Hide, True, 30000)
            If res = 0 Then
                ActualizaListaImpresorasShared()
            Else
                zLogPerifericos.Add("Error al conectar la impresora de red:" + DireccionRedImpre.ToString())
            End If
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' The first caller creates the map and fills it; later calls return at once.
    ''' ActualizaListaImpresorasShared takes the same lock again, which works because Monitor locks
    ''' are re-entrant.
    ''' </summary>
    Private Shared Sub InicializaListaImpresoras()
        SyncLock ObjetoBloqueo
        If HAL_PrnUtils.ListaImpresorasRedCompartidas IsNot Nothing Then Exit Sub

        HAL_PrnUtils.ListaImpresorasRedCompartidas = New Dictionary(Of String, String)

        ActualizaListaImpresorasShared()
        End SyncLock

    End Sub

    ''' <summary>
    ''' The map is cleared before refilling, so an exception part way through leaves only the
    ''' entries added so far.
    ''' </summary>
    Private Shared Sub ActualizaListaImpresorasShared()
        Dim DireccionCompleta As String
        Dim NombreCompartido As String
        Dim NombreServidor As String
        Dim NombreImpresora As String

        SyncLock ObjetoBloqueo

            Try

                ListaImpresorasRedCompartidas.Clear()

                Dim qs As String = "SELECT * FROM Win32_Printer WHERE Shared = true"
                Dim scope As String = "root\CIMV2"
                Dim searcher As New ManagementObjectSearcher(scope, qs)
                For Each p As ManagementObject In searcher.Get()
                    NombreCompartido = p.GetPropertyValue("ShareName")
                    NombreServidor = p.GetPropertyValue("ServerName")
                    If NombreCompartido Is Nothing Then Continue For
                    ' ServerName is Nothing for printers shared by this machine, so the machine
                    ' name is used: a printer shared as "Caja" on machine POS1 gives key
                    ' "\\POS1\Caja". A duplicate key makes Add throw, which ends the refill.
                    If NombreServidor Is Nothing Then
                        NombreServidor = "\\" + My.Computer.Name
                    End If
                    If NombreServidor IsNot Nothing Then
                        DireccionCompleta = NombreServidor + "\" + NombreCompartido
                    Else
                        DireccionCompleta = NombreCompartido
                    End If
                    NombreImpresora = p.GetPropertyValue("Name").ToString()
                    ListaImpresorasRedCompartidas.Add(DireccionCompleta, NombreImpresora)
                Next

            Catch ex As System.Exception
            End Try

        End SyncLock

    End Sub

#End Region


End Class
