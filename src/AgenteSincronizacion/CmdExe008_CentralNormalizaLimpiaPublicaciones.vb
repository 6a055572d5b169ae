''' <summary>
''' CENTRAL. Normalizar (las publicaciones a futuro ya pasadas dejan de serlo) y limpiar (borrar las que
''' AccionesPublicaciones.PuedoBorrar permite) las publicaciones de una Marca/Aplicación/Empresa.
''' ON_ERROR => CadenaError
''' </summary>
Public Class CmdExe008_CentralNormalizaLimpiaPublicaciones
    Inherits CmdDTO008_CentralNormalizaLimpiaPublicaciones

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
            Dim Header As New CmdBdpParamHeader(Me.Marca, Me.Aplicacion, Me.Empresa)
            Dim Resul As (List(Of BD_Publicacion), String) = AccionesPublicaciones.NormalizaLimpiaPublicaciones(True, MiAplicacion.Instancia.BaseDatos.CentralListaPublicaciones(Header))
            Me.CadenaError = Resul.Item2
        Catch ex As Exception
            Me.CadenaError = ex.Message()
        End Try
    End Sub

End Class
