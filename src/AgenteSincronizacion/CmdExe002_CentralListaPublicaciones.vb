''' <summary>
''' CENTRAL. Obtener la lista de publicaciones de una Marca/Aplicación/Empresa (cabecera vacía: todas).
''' ON_SUCCESS => ListaPublicaciones
''' ON_ERROR => CadenaError
''' </summary>
Public Class CmdExe002_CentralListaPublicaciones
    Inherits CmdDTO002_CentralListaPublicaciones

    Public Overrides Sub Execute(ComandosDeSesion As Dictionary(Of Integer, ICommandDTO), ByRef ForzarCierreConexion As Boolean)
        Me.CadenaError = ""
        Me.ListaPublicaciones.Clear()

        'COMPROBAR PERMISO:
        Dim RetornoPermisos As String = CmdExe104_AccessControl.PuedoAcceder(ComandosDeSesion)
        If RetornoPermisos <> "" Then
            Me.CadenaError = RetornoPermisos
            ForzarCierreConexion = True
            Return
        End If

        Try
            Dim Param1 As New CmdBdpParamHeader(Me.Marca, Me.Aplicacion, Me.Empresa)
            Me.ListaPublicaciones = MiAplicacion.Instancia.BaseDatos.CentralListaPublicaciones(Param1)
        Catch ex As Exception
            Me.CadenaError = ex.Message()
        End Try
    End Sub

End Class
