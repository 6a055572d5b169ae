Imports RecursosComunes.Community

''' <summary>
''' CLIENTE. Obtener la lista de registros de sincronización.
''' ON_SUCCESS => ListaSyncTerminal
''' ON_ERROR => CadenaError
''' </summary>
Public Class CmdExe007_ClienteListaSyncTerminal
    Inherits CmdDTO007_ClienteListaSyncTerminal

    Public Overrides Sub Execute(ComandosDeSesion As Dictionary(Of Integer, ICommandDTO), ByRef ForzarCierreConexion As Boolean)

        '---> Inicializar objetos de retorno
        Me.CadenaError = ""
        ' Cleared first so a failing query replies with an empty list rather than stale data.
        Me.ListaSyncTerminal.Clear()

        '---> Capturar una excepción en lo que pudiera caber para hacerla mas robusta
        Try
            Dim Param1 As New CmdBdpParamHeader(Me.Marca, Me.Aplicacion, Me.Empresa)
            ' Replaces the list reference rather than filling the cleared one.
            Me.ListaSyncTerminal = MiAplicacion.Instancia.BaseDatos.ClienteListaSyncTerminal(Param1)
        Catch ex As Exception
            Me.CadenaError = ex.Message()
        End Try

    End Sub

End Class
