Imports System.ServiceProcess

Friend Module AccionWindowsServices

    ''' <summary>
    ''' Arranca el servicio indicado si no está en marcha y espera a que arranque.
    ''' </summary>
    ''' <param name="NombreServicio">Nombre del servicio de Windows</param>
    ''' <param name="Existe">Indica si se ha podido acceder al servicio</param>
    ''' <returns>True si el servicio queda arrancado</returns>
    Public Function ArrancarServicio(ByVal NombreServicio As String, ByRef Existe As Boolean) As Boolean
        Dim Estado As ServiceControllerStatus

        Using Servicio As New ServiceController(NombreServicio)
            Try
                ' Start is only requested when the service is not already running.
                If Servicio.Status <> ServiceControllerStatus.Running Then
                    Servicio.Start()
                    ' If the service is not running after 30 seconds, WaitForStatus throws.
                    ' That case also ends with Existe = False, just like a service that is
                    ' missing or cannot be opened.
                    Servicio.WaitForStatus(ServiceControllerStatus.Running, New TimeSpan(0, 0, 30))
                End If
                Estado = Servicio.Status
                Existe = True
            Catch ex As Exception
                Estado = ServiceControllerStatus.Stopped
                Existe = False
            End Try
        End Using

        Return Estado = ServiceControllerStatus.Running
    End Function

End Module
