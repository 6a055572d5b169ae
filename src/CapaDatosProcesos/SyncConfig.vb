''' <summary>
''' Holds a sync type, host, database, user, port, timeout and interval; the type runs 0 to 4, and
''' an unset one reads as NoDefinido.
''' </summary>
Public Class SyncConfig
    Private _syncType As enumTipoSincronizacion
    Private _hostName As String
    Private _databaseName As String
    Private _userName As String
    Private _port As Integer
    Private _timeout As Integer
    Private _interval As Integer

    Public Enum enumTipoSincronizacion As Integer
        NoDefinido = 0
        AgenteTerminalSincronizacion = 1
        CentralSincronizacion = 2
        TerminalSincronizacion = 3
        SubTerminalSincronizacion = 4
    End Enum
End Class
