Imports RecursosComunes.Community

''' <summary>
''' Obtener la versión del API del servidor de comandos.
''' </summary>
Public Class CmdExe105_InfoAgenteSincronizacion
    Inherits CmdDTO105_InfoAgenteSincronizacion

    Public Overrides Sub Execute(ComandosDeSesion As Dictionary(Of Integer, ICommandDTO), ByRef ForzarCierreConexion As Boolean)

        '===========================================================================
        Me.CadenaError = ""

        '---> Valores por defecto
        Me.Version = 0
        ' Defaults are set first so an unknown command replies with zeros and an empty revision.
        Me.Subversion = 0
        Me.Revision = ""

        '---> Comprobar el comando específico
        Select Case Me.Comando

            ' Only the exact command text "Version" is answered; anything else is rejected.
            Case "Version"
                '---> Obtener la versión del API del servidor.
                Me.Version = InfoVersion.v
                Me.Subversion = InfoVersion.sv
                Me.Revision = InfoVersion.r

            Case Else
                Me.CadenaError = "COMANDO ERRÓNEO"

        End Select
        '===========================================================================

    End Sub

End Class
