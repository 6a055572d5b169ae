' Answers a connection-test command through the shared manager, which opens a session to the
' central agent, checks the token and closes the session; its error text, empty on success,
' becomes CadenaError.
Imports RecursosComunes.Community

''' <summary>
''' CLIENTE. Comprueba la conexión con el Agente Central Remoto
''' </summary>
Public Class CmdExe009_ClienteTestConexionCentralRemoto
    Inherits CmdDTO009_ClienteTestConexionCentralRemoto
    Public Overrides Sub Execute(ComandosDeSesion As Dictionary(Of Integer, ICommandDTO), ByRef ForzarCierreConexion As Boolean)

        Me.CadenaError = ""
        ForzarCierreConexion = True

        '---> Hacer comprobación
        Try
            Me.CadenaError = AgenteSincronizacion.AgenteClienteManager.TestConexionAgenteCentralRemoto(Me.AgenteCentralRemotoDireccion, Me.TokenAcceso)
        Catch ex As Exception
            ' Any exception raised while connecting or checking access is returned as its plain
            ' message.
            Me.CadenaError = ex.Message()
        End Try

    End Sub
End Class
