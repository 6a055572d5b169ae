Imports RecursosComunes.Community

''' <summary>
''' CLIENTE. Obtener la lista de Id de Publicaciones para servir al Terminal.
''' ON_SUCCESS => ListaPublicacionesId
''' ON_ERROR => CadenaError
''' </summary>
Public Class CmdExe006_ClientePublicacionesParaTerminal
    Inherits CmdDTO006_ClientePublicacionesParaTerminal

    Public Overrides Sub Execute(ComandosDeSesion As Dictionary(Of Integer, ICommandDTO), ByRef ForzarCierreConexion As Boolean)

        '===========================================================================================
        '---> Inicializar objetos de retorno
        Me.CadenaError = ""

        '---> Capturar una excepción en lo que pudiera caber para hacerla mas robusta
        Try

            '---> Obtener Id de publicaciones
            '     La función retorna la versión mas actualizada
            Dim Res As (String, String, List(Of Integer)) = AccionesPublicacionesCliente.PublicacionesTerminal(Me)
            ' Tuple order is (error, warning, ids).
            Me.CadenaError = Res.Item1
            Me.CadenaAviso = Res.Item2
            Me.ListaPublicacionesId = Res.Item3


        Catch ex As Exception
            ' ListaPublicacionesId and CadenaAviso are not reset in this method, so after an
            ' exception they keep whatever values they already had.
            Me.CadenaError = ex.Message()
        End Try
        '===========================================================================================

    End Sub

End Class
