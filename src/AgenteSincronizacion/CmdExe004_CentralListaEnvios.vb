''' <summary>
''' CENTRAL. Obtener la lista de envíos (ventas) recibidos de los clientes.
''' ON_SUCCESS => ListaEnvios
''' ON_ERROR => CadenaError
''' </summary>
Public Class CmdExe004_CentralListaEnvios
    Inherits CmdDTO004_CentralListaEnvios

    Public Overrides Sub Execute(ComandosDeSesion As Dictionary(Of Integer, ICommandDTO), ByRef ForzarCierreConexion As Boolean)
        Me.CadenaError = ""
        Me.ListaEnvios.Clear()

        'COMPROBAR PERMISO:
        Dim RetornoPermisos As String = CmdExe104_AccessControl.PuedoAcceder(ComandosDeSesion)
        If RetornoPermisos <> "" Then
            Me.CadenaError = RetornoPermisos
            ForzarCierreConexion = True
            Return
        End If

        Try
            Dim Param1 As New CmdBdpParamHeader(Me.Marca, Me.Aplicacion, Me.Empresa)
            Me.ListaEnvios = MiAplicacion.Instancia.BaseDatos.CentralListaEnvios(Param1)
        Catch ex As Exception
            Me.CadenaError = ex.Message()
        End Try
    End Sub

End Class
