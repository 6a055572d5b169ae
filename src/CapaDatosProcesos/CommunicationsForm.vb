''' <summary>
''' Keeps a log session, a packet file exporter and a logger as private state.
''' </summary>
Public Class CommunicationsForm

    Private currentLogSession As LogSession
    Private exporter As PacketFileExporter
    Private logger As CapaUtil.ILog

End Class
