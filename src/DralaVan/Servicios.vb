' Stops or starts a Windows service seen through the SMO WMI provider and blocks until the new
' state is reached. ServicioParar and ServicioArrancar follow one convention: an empty string
' means success or nothing to do, and any other string is the error text. Exceptions become their
' message instead of escaping. Both hand the waiting to ServicioEsperarLlegarAEstado, so its
' exception comes back through that same catch.
Imports System.Threading
Imports Microsoft.SqlServer.Management.Smo.Wmi

Public Module Servicios
    Public Function ServicioParar(service As Service) As String
        If service Is Nothing Then
            Return "Servicio no encontrado"
        End If

        Try
            ' A service that is already stopped counts as success, so a second call returns ""
            ' without touching the service.
            If service.ServiceState = ServiceState.Stopped Then
                Return ""
            End If
            service.Stop()
            ServicioEsperarLlegarAEstado(service, ServiceState.Stopped)
        Catch ex As Exception
            Return ex.Message()
        End Try

        Return ""
    End Function

    Public Function ServicioArrancar(service As Service) As String

        If service Is Nothing Then
            Return "Servicio no encontrado"
        End If

        Try
            If service.ServiceState = ServiceState.Running Then
                Return ""
            End If
            service.Start()
            ServicioEsperarLlegarAEstado(service, ServiceState.Running)
        Catch ex As Exception
            Return ex.Message()
        End Try

        Return ""
    End Function

    ''' <summary>
    ''' Polls every 300 ms until the requested state is reached, or throws if a service being started
    ''' falls back to stopped; Refresh rereads the state, without
    ''' it the stored value would never change.
    ''' </summary>
    Public Sub ServicioEsperarLlegarAEstado(service As Service, ServiceState As ServiceState)
        If service Is Nothing Then Return
        While (service.ServiceState <> ServiceState)
            Thread.Sleep(300)
            service.Refresh()
            ' The parameter hides the enum type name, so the enum values must be written out in
            ' full here.
            If ServiceState = Microsoft.SqlServer.Management.Smo.Wmi.ServiceState.Running AndAlso
                service.ServiceState = Microsoft.SqlServer.Management.Smo.Wmi.ServiceState.Stopped Then
                Throw New System.InvalidOperationException("El servicio se ha detenido sin llegar a arrancar")
            End If
        End While
    End Sub
End Module
