' Moves a named SQL Server instance to a fixed TCP port on its IPAll entry. CambiaPuertoIPALL
' stops the service, rewrites the TCP settings through CambiarPuertoIPALL, then starts the service
' again so the new port takes effect. It returns "" on success or a message whose prefix names the
' failed step. Every step shares one ManagedComputer, and the provider architecture set during the
' instance lookup stays in force for the later protocol lookup.
Imports Microsoft.SqlServer.Management.Smo
Imports Microsoft.SqlServer.Management.Smo.Wmi

Module SqlUtils
    Function CambiaPuertoIPALL(sNombreInstanciaSQL As String, NuevoPuerto As Integer) As String

        ' Named instances run under the service name MSSQL$<instance>, e.g. "Mssql$ALLATIXCF".
        Dim SqlServiceName As String = "Mssql$" & sNombreInstanciaSQL
        Dim ManagedComputer As New ManagedComputer
        Dim SqlService As Service = ManagedComputer.Services(SqlServiceName)
        Dim sMensajeError As String

        sMensajeError = Servicios.ServicioParar(SqlService)
        If sMensajeError <> "" Then
            Return "ERROR PARANDO SERVICIO SQL:" & sMensajeError
        End If

        ' The service is already stopped at this point, so on failure it is started again before
        ' returning; the result of that restart is not reported.
        Try
            CambiarPuertoIPALL(ManagedComputer, sNombreInstanciaSQL, NuevoPuerto)
        Catch ex As Exception
            Servicios.ServicioArrancar(SqlService)
            Return "ERROR CAMBIANDO PUERTO SQL:" & ex.Message
        End Try

        sMensajeError = Servicios.ServicioArrancar(SqlService)
        If sMensajeError <> "" Then
            Return "ERROR ARRANCANDO SERVICIO SQL:" & sMensajeError
        End If

        Return ""

    End Function

    ''' <summary>
    ''' Tries the 64-bit WMI provider first and falls back to 32-bit; returns Nothing if neither
    ''' provider sees the instance.
    ''' </summary>
    Private Function ServerInstanceDesdeNombreInstancia(ManagedComputer As ManagedComputer, sNombreInstanciaSQL As String) As ServerInstance

        'Si la conectividad es 64 bits
        ManagedComputer.ConnectionSettings.ProviderArchitecture = ProviderArchitecture.Use64bit
        Dim ServerInstanceInstance As ServerInstance = ManagedComputer.ServerInstances(sNombreInstanciaSQL)

        If ServerInstanceInstance IsNot Nothing Then Return ServerInstanceInstance

        'Si la conectividad es 32 bits
        ManagedComputer.ConnectionSettings.ProviderArchitecture = ProviderArchitecture.Use32bit
        ServerInstanceInstance = ManagedComputer.ServerInstances(sNombreInstanciaSQL)

        If ServerInstanceInstance IsNot Nothing Then Return ServerInstanceInstance

        Return Nothing
    End Function


    Private Sub CambiarPuertoIPALL(ManagedComputer As ManagedComputer, sNombreInstanciaSQL As String, NuevoPuerto As Integer)
        Try
            Dim SMO_ServerInstance As ServerInstance = ServerInstanceDesdeNombreInstancia(ManagedComputer, sNombreInstanciaSQL)
            If (SMO_ServerInstance Is Nothing) Then Throw New Exception("Instancia SQL no encontrada: " & sNombreInstanciaSQL)
            ' The instance is read again through ServerInstances, which works because the
            ' architecture left set by the lookup above still applies.
            Dim SMO_ServerProtocols As ServerProtocol = ManagedComputer.ServerInstances(sNombreInstanciaSQL).ServerProtocols("Tcp")
            If (SMO_ServerProtocols Is Nothing) Then Throw New Exception("Protocolo Tcp no encontrado en " & sNombreInstanciaSQL)
            SMO_ServerProtocols.IsEnabled = True
            SMO_ServerProtocols.IPAddresses("IPAll").IPAddressProperties("TcpPort").Value = NuevoPuerto.ToString
            ' Clearing the dynamic port makes the instance listen only on the fixed port written
            ' above. Alter saves both values, and they apply after the restart done by the caller.
            SMO_ServerProtocols.IPAddresses("IPAll").IPAddressProperties("TcpDynamicPorts").Value = ""
            SMO_ServerProtocols.Alter()
        Catch ex As Exception
            Throw
        End Try
    End Sub


End Module
