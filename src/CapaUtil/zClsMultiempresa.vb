''' <summary>
''' Persists the multi-company settings as XML files in the all-companies data folder. Empresas.dat
''' holds the full company table and CodEmp.dat holds only the default company. The write and delete
''' functions return an empty string on success and the exception message on failure. The other
''' members report through a Boolean, default values or Nothing, or swallow errors.
''' </summary>
Public Class zClsMultiempresa
    Private Shared ReadOnly cadEmpresa As String = "Empresas.dat"
    Private Shared ReadOnly CadEmpresaXdef As String = "CodEmp.dat"

    Public Shared Function grabar_fichero_empresas(ByVal dt As DsMultiempresa.EmpresasDataTable, Optional ByVal ruta As String = "") As String
        Try
            ' ruta is replaced only when it is exactly empty, so any path the caller supplies is
            ' used as given.
            If ruta = "" Then
                ruta = zClsAplicacion.Rutas.DatosAplicacion2_TodasLasEmpresasMULTIEMPRESA & "\" & cadEmpresa
            End If

            dt.WriteXml(ruta)

            Return ""
        Catch ex As Exception
            Return ex.Message
        End Try
    End Function
    Public Shared Function grabar_empresaXdefecto(ByVal dt As DsMultiempresa.EmpresasDataTable, ByVal IdEmpresa As String, Optional ByVal ruta As String = "") As String
        Try

            ' Works on a copy so the caller's table keeps all of its rows.
            Dim dtAux As New DsMultiempresa.EmpresasDataTable
            zDatos.CopiarTabla(dtAux, dt, "", "")

            Dim Drv As DsMultiempresa.EmpresasRow

            ' Select returns an array snapshot, so marking rows deleted inside the loop does not
            ' disturb the iteration. Codes are compared as text: Codigo 3 matches IdEmpresa "3"
            ' but not "03".
            For Each drv In dtAux.Select
                If drv.Codigo.ToString <> IdEmpresa Then
                    drv.Delete()
                End If
            Next

            If ruta = "" Then
                ruta = zClsAplicacion.Rutas.DatosAplicacion2_TodasLasEmpresasMULTIEMPRESA & "\" & CadEmpresaXdef
            End If

            ' Deleted rows are not written, so the file holds only the rows matching IdEmpresa,
            ' and none if no code matches.
            dtAux.WriteXml(ruta)

            Return ""
        Catch ex As Exception
            Return ex.Message
        End Try
    End Function
    Public Shared Function borrar_empresaXdefecto(Optional ByVal ruta As String = "") As String
        Try
            If ruta = "" Then
                ruta = zClsAplicacion.Rutas.DatosAplicacion2_TodasLasEmpresasMULTIEMPRESA & "\" & CadEmpresaXdef
            End If

            If My.Computer.FileSystem.FileExists(ruta) Then
                My.Computer.FileSystem.DeleteFile(ruta)
            End If

            Return ""
        Catch ex As Exception
            Return ex.Message
        End Try
    End Function
    Public Shared Function recuperar_fichero_empresas(ByVal dt As DsMultiempresa.EmpresasDataTable) As Boolean
        Try
            Dim ruta As String = zClsAplicacion.Rutas.DatosAplicacion2_TodasLasEmpresasMULTIEMPRESA & "\" & cadEmpresa
            If My.Computer.FileSystem.FileExists(ruta) Then
                ' Reads into the caller's table. Unlike the writers, this always uses the default
                ' path.
                dt.ReadXml(ruta)
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Return False
        End Try
    End Function
    Public Shared Function leer_empresaXdefecto(ByRef EmpresaID As String, ByRef Descripcion As String) As String
        Dim dt As New DsMultiempresa.EmpresasDataTable
        ' These defaults stay in place when the file is missing or holds no rows.
        EmpresaID = "1"
        Descripcion = ""

        Try
            Dim ruta As String = zClsAplicacion.Rutas.DatosAplicacion2_TodasLasEmpresasMULTIEMPRESA & "\" & CadEmpresaXdef
            If My.Computer.FileSystem.FileExists(ruta) Then
                dt.ReadXml(ruta)
                If Not dt Is Nothing Then
                    Dim drv As DsMultiempresa.EmpresasRow
                    ' When several rows are present the last one wins: codes 2 then 5 leave
                    ' EmpresaID as "5".
                    For Each drv In dt.Select
                        EmpresaID = CStr(drv.Codigo)
                        Descripcion = drv.Descripcion
                    Next
                End If
            Else
                ' Returning Nothing rather than an empty string tells the caller the file was
                ' missing.
                Return Nothing
            End If
        Catch ex As Exception
            Return ex.Message
        End Try
        Return ""
    End Function
    Public Shared Function ConfiguracionEmpresaXdefecto_Existe() As Boolean
        Try
            Dim ruta As String = zClsAplicacion.Rutas.DatosAplicacion2_TodasLasEmpresasMULTIEMPRESA & "\" & CadEmpresaXdef
            If My.Computer.FileSystem.FileExists(ruta) Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Return False
        End Try
    End Function
    Public Shared Sub ConfiguracionEmpresaXdefecto_Borrar()
        Try
            Dim ruta As String = zClsAplicacion.Rutas.DatosAplicacion2_TodasLasEmpresasMULTIEMPRESA & "\" & CadEmpresaXdef
            ' There is no existence check here, and a missing file or any other failure is
            ' silently ignored. This differs from borrar_empresaXdefecto, which checks first and
            ' returns errors.
            My.Computer.FileSystem.DeleteFile(ruta)
        Catch ex As Exception
        End Try
    End Sub

End Class
