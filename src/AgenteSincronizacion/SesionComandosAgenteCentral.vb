''' <summary>
''' Server-side command session: each new connection builds a fresh CommandDTO_Group holding the
''' central publication and sales commands (001–009) and the general commands (100–105), and every
''' incoming framed request is handed to that group. onNewConection must run before Process or
''' onConnectionClosed, because both use _GC, which is only created there.
''' </summary>
Public Class SesionComandosAgenteCentral
    Implements ICommandSession

    Protected _GC As CommandDTO_Group

    Public Sub New()

    End Sub

    Public Property RequiresAccessControl As Boolean Implements ICommandSession.RequiresAccessControl


    Public Sub onNewConection() Implements ICommandSession.onNewConection
        _GC = New CommandDTO_Group()
        _GC.AddCommand(New CmdExe001_CentralPublicar())
        _GC.AddCommand(New CmdExe002_CentralListaPublicaciones())
        _GC.AddCommand(New CmdExe003_CentralBorrarPublicacion())
        _GC.AddCommand(New CmdExe004_CentralListaEnvios())
        _GC.AddCommand(New CmdExe005_CentralIxverenrVentas())
        _GC.AddCommand(New CmdExe006_CentralPreparaDescargaPublicacion())
        _GC.AddCommand(New CmdExe007_CentralSubirVentas())
        _GC.AddCommand(New CmdExe008_CentralNormalizaLimpiaPublicaciones())
        _GC.AddCommand(New CmdExe009_CentralResetearBaseDatos())

        _GC.AddCommand(New CmdExe100_Echo())
        _GC.AddCommand(New CmdExe101_UploadFile())
        _GC.AddCommand(New CmdExe102_DownloadFile())
        _GC.AddCommand(New CmdExe103_CloseConnection())
        ' RequiresAccessControl is read here, when the group is built, so it must be set before
        ' onNewConection; changing it later does not reach the access-control command already
        ' created.
        _GC.AddCommand(New CmdExe104_AccessControl(Me._RequiresAccessControl))
        _GC.AddCommand(New CmdExe105_InfoAgenteSincronizacion)
    End Sub

    Public Sub onConnectionClosed() Implements ICommandSession.onConnectionClosed
        _GC.onSessionClosed()
    End Sub

    Public Function Process(ByVal Comando As List(Of Byte()), ByRef ForzarCierreConexion As Boolean, plog As ILog) As List(Of Byte()) Implements ICommandSession.Process
        Return _GC.Process(Comando, ForzarCierreConexion, plog)
    End Function


End Class
