' Runs WMI queries and reads values from the resulting objects. Every error is swallowed, so
' callers get an empty or partial list, "" or False instead of an exception. ServicioWmiActivo
' checks the Winmgmt service status through EstadoDelServicio.
Imports System.Management
Public Module InfoWMI
    Public Function ServicioWmiActivo(Optional ByRef Existe As Boolean = False) As Boolean
        Return InfoWindowsServices.EstadoDelServicio("Winmgmt", Existe) = ServiceProcess.ServiceControllerStatus.Running
    End Function
    Public Function ListaManagementObject(sNamespace As String, sQuery As String) As List(Of ManagementObject)
        Dim oSalida As New List(Of ManagementObject)

        ' Rows gathered before a failure are kept, so a failure mid-enumeration returns a partial
        ' list. A nonexistent namespace returns an empty list.
        Try
            Dim oSearcher = New ManagementObjectSearcher(sNamespace, sQuery)
            For Each MO As ManagementObject In oSearcher.Get()
                oSalida.Add(MO)
            Next
        Catch ex As Exception
        End Try

        Return oSalida
    End Function

    Public Function DamePropiedadString(mo As ManagementObject, sPropiedad As String, ByRef Existe As Boolean) As String
        Try
            Dim oValor = zDamePropiedad(mo, sPropiedad, Existe)
            If Not oValor Is Nothing Then
                Return oValor.ToString
            End If
        Catch ex As Exception
            Return ""
        End Try
        Return ""
    End Function

    Public Function DamePropiedadBoolean(mo As ManagementObject, sPropiedad As String, ByRef Existe As Boolean) As Boolean
        Try
            Dim oValor = zDamePropiedad(mo, sPropiedad, Existe)
            If Not oValor Is Nothing Then
                ' CBool throws on a value it cannot convert, which the Catch turns into False.
                Return CBool(oValor)
            End If

        Catch ex As Exception
            Return False
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Scans properties linearly with case-sensitive name matching. A property that exists but
    ''' holds Nothing leaves Existe False, just like an absent one.
    ''' </summary>
    Private Function zDamePropiedad(mo As ManagementObject, sPropiedad As String, ByRef Existe As Boolean) As Object
        Existe = False
        Try
            For Each Propitera In mo.Properties
                If Propitera.Value IsNot Nothing AndAlso
                        Propitera.Name = sPropiedad Then
                    Existe = True
                    Return Propitera.Value
                End If
            Next
        Catch ex As Exception
        End Try

        Return Nothing
    End Function

End Module
