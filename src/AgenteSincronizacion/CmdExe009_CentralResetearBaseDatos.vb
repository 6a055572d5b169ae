''' <summary>
''' CENTRAL. Resetear la base de datos de la central para una Marca/Aplicación/Empresa, eliminando
''' los envíos recibidos y las publicaciones, con sus archivos.
''' ON_ERROR => CadenaError
''' </summary>
Public Class CmdExe009_CentralResetearBaseDatos
    Inherits CmdDTO009_CentralResetearBaseDatos

    Public Overrides Sub Execute(ComandosDeSesion As Dictionary(Of Integer, ICommandDTO), ByRef ForzarCierreConexion As Boolean)
        Me.CadenaError = ""

        'COMPROBAR PERMISO:
        Dim RetornoPermisos As String = CmdExe104_AccessControl.PuedoAcceder(ComandosDeSesion)
        If RetornoPermisos <> "" Then
            Me.CadenaError = RetornoPermisos
            ForzarCierreConexion = True
            Return
        End If

        Try
            Dim RegistroAgrupacion As New CmdBdpParamHeader(Me.Marca, Me.Aplicacion, Me.Empresa)

            '---> SECCIÓN 1: ENVÍOS RECIBIDOS (primero el directorio y después el registro)
            For Each RegBorrar As BD_Envio In MiAplicacion.Instancia.BaseDatos.CentralListaEnvios(RegistroAgrupacion)
                FileSystemUtils.BorrarCarpetaySubcarpetas(RegBorrar.DirectorioDatosLocal)
                MiAplicacion.Instancia.BaseDatos.CentralBorrarEnvio(RegBorrar.Id)
            Next

            '---> SECCIÓN 2: PUBLICACIONES (primero el directorio y después el registro)
            For Each RegBorrar As BD_Publicacion In MiAplicacion.Instancia.BaseDatos.CentralListaPublicaciones(RegistroAgrupacion)
                FileSystemUtils.BorrarCarpetaySubcarpetas(RegBorrar.DirectorioDatosLocal)
                MiAplicacion.Instancia.BaseDatos.CentralBorrarPublicacion(RegBorrar.Id)
            Next
        Catch ex As Exception
            Me.CadenaError = ex.Message()
        End Try
    End Sub

End Class
