''' <summary>
''' The order to install test data at start-up (zClsAplicacion.Sql.CrearEstructuraSQL);
''' written from its callers. The order is a DatosPrueba
''' folder in DatosGenerales holding the structure backup and its .ini, as the installer leaves it.
''' </summary>
Public Class zClsDatosPrueba

    Private Shared Function CarpetaDatosPrueba() As String
        Return zClsAplicacion.Rutas.DatosGenerales & "\DatosPrueba"
    End Function

    ''' <summary>
    ''' True, with both paths set, when a test-data order is waiting.
    ''' </summary>
    Public Shared Function UtilizarEnArranque(ByRef FicheroBAK As String, ByRef FicheroINI As String) As Boolean
        Dim bak As String = CarpetaDatosPrueba() & "\Estructura.bak"
        Dim ini As String = CarpetaDatosPrueba() & "\Estructura.ini"
        If Not (IO.File.Exists(bak) AndAlso IO.File.Exists(ini)) Then Return False
        FicheroBAK = bak
        FicheroINI = ini
        Return True
    End Function

    Public Shared Sub BorrarOrdenDeInstalarDatosPrueba()
        Try
            If IO.Directory.Exists(CarpetaDatosPrueba) Then IO.Directory.Delete(CarpetaDatosPrueba, True)
        Catch ex As Exception
        End Try
    End Sub

End Class
