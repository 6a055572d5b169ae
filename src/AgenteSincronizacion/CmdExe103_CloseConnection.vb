Public Class CmdExe103_CloseConnection
    Inherits CmdDTO103_CloseConnection

    ''' <summary>
    ''' Closing is signalled only through ForzarCierreConexion. No reply text is set.
    ''' </summary>
    Public Overrides Sub Execute(ComandosDeSesion As Dictionary(Of Integer, ICommandDTO), ByRef ForzarCierreConexion As Boolean)
        CadenaError = ""
        'Simplemente pongo a True ForzarCierreConexion. Y la respuesta se deja vacía.
        ForzarCierreConexion = True
    End Sub

End Class
