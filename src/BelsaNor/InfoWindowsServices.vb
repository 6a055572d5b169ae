' Reads a service's status by name. A missing service, or any failure reading it, reports Stopped
' with Existe False.
Imports System.ServiceProcess

Friend Module InfoWindowsServices
    Public Function EstadoDelServicio(NombreServicio As String, ByRef Existe As Boolean) As ServiceControllerStatus
        Using SC As New ServiceController(NombreServicio)
            Try
                EstadoDelServicio = SC.Status
                Existe = True
            Catch ex As Exception
                EstadoDelServicio = ServiceControllerStatus.Stopped
                Existe = False
            End Try
        End Using
    End Function
End Module
