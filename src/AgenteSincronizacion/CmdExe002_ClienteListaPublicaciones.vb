Imports RecursosComunes.Community

''' <summary>
''' CLIENTE. Obtener la lista de publicaciones existentes en el sistema.
''' ON_SUCCESS => ListaPublicaciones
''' ON_ERROR => CadenaError
''' </summary>
Public Class CmdExe002_ClienteListaPublicaciones
    Inherits CmdDTO002_ClienteListaPublicaciones

    Public Overrides Sub Execute(ComandosDeSesion As Dictionary(Of Integer, ICommandDTO), ByRef ForzarCierreConexion As Boolean)

        '---> Inicializar objetos de retorno
        Me.CadenaError = ""
        ' Cleared first so an error reply carries an empty list. An empty list with no error is
        ' also a valid result.
        Me.ListaPublicaciones.Clear()

        '---> Capturar una excepción en lo que pudiera caber para hacerla mas robusta
        Try

            '---> Obtener la lista de publicaciones por Marca/Aplicación/Empresa
            ' Puede que este vacía.
            Dim Param1 As New CmdBdpParamHeader(Me.Marca, Me.Aplicacion, Me.Empresa)
            ' Replaces the list reference rather than filling the cleared one.
            Me.ListaPublicaciones = MiAplicacion.Instancia.BaseDatos.ClienteListaPublicaciones(Param1)

        Catch ex As Exception

            '---> Error inesperado.
            Me.CadenaError = ex.Message()

        End Try

    End Sub

End Class
