Imports RecursosComunes.Community

''' <summary>
''' CLIENTE. Obtener la lista de envíos existentes en el sistema.
''' ON_SUCCESS => ListaEnvios
''' ON_ERROR => CadenaError
''' </summary>
Public Class CmdExe004_ClienteListaEnvios
    Inherits CmdDTO004_ClienteListaEnvios

    Public Overrides Sub Execute(ComandosDeSesion As Dictionary(Of Integer, ICommandDTO), ByRef ForzarCierreConexion As Boolean)

        '---> Inicializar objetos de retorno
        Me.CadenaError = ""
        ' Cleared first so an error reply carries an empty list. An empty list with no error is
        ' also a valid result.
        Me.ListaEnvios.Clear()

        '---> Capturar una excepción en lo que pudiera caber para hacerla mas robusta
        Try

            '---> Obtener la lista de envíos por Marca/Aplicación/Empresa
            ' Puede que este vacía.
            Dim Param1 As New CmdBdpParamHeader(Me.Marca, Me.Aplicacion, Me.Empresa)
            ' Replaces the list reference rather than filling the cleared one.
            Me.ListaEnvios = MiAplicacion.Instancia.BaseDatos.ClienteListaEnvios(Param1)

        Catch ex As Exception

            '---> Error inesperado.
            Me.CadenaError = ex.Message()

        End Try

    End Sub

End Class
