Imports RecursosComunes.Community

''' <summary>
''' CLIENTE. Sincroniza las Publicaciones y Envíos con el Agente Central Remoto
''' </summary>
Public Class CmdExe005_ClienteSincronizaConCentral
    Inherits CmdDTO005_ClienteSincronizaConCentral
    Public Overrides Sub Execute(ComandosDeSesion As Dictionary(Of Integer, ICommandDTO), ByRef ForzarCierreConexion As Boolean)

        Me.CadenaError = ""
        ' The connection is closed after this reply. Concurrent requests wait on the manager's
        ' lock, not here.
        ForzarCierreConexion = True

        '---> Sincronizar
        Try
            ' Long-running: covers listing, downloads, deletions and uploads before replying.
            Me.CadenaError = AgenteSincronizacion.AgenteClienteManager.SincronizaConAgenteCentral(Me.AgenteCentralRemotoDireccion, Me.TokenAcceso)
        Catch ex As Exception
            Me.CadenaError = ex.Message()
        End Try

    End Sub
End Class
