Imports CapaUtil

Partial Public Class FileLogger
    Implements ILog, IDisposable

    Private _senders As List(Of PackageSenderBase)
    Private _logName As String
    ''' <summary>
    ''' Shared, so one name table serves every logger instance.
    ''' </summary>
    Private Shared _levelNames As Dictionary(Of LogLevel, String)
    Private _disposedValue As Boolean

    Public Event MessageLogged As MessageHandler

    Public Delegate Sub MessageHandler(message As String)

    ''' <summary>
    ''' Values rise with severity, Trace 0 to Error 4, so numeric comparison orders levels.
    ''' </summary>
    Public Enum LogLevel As Integer
        Trace = 0
        Debug = 1
        Info = 2
        Warning = 3
        [Error] = 4
    End Enum
End Class
