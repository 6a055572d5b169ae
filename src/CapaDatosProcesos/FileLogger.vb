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

    Private _activo As Boolean = True

    ''' <summary>
    ''' A log written to the file logName in the application's logs folder.
    ''' </summary>
    Public Sub New(ByVal logName As String)
        _logName = logName
        _senders = New List(Of PackageSenderBase)
    End Sub

    Private ReadOnly Property RutaFichero As String
        Get
            Return IO.Path.Combine(zClsAplicacion.Rutas.Logs, _logName)
        End Get
    End Property

    Public Property MaxMensajes As Integer Implements ILog.MaxMensajes

    Public ReadOnly Property Activo As Boolean Implements ILog.Activo
        Get
            Return _activo
        End Get
    End Property

    Public Sub Activar() Implements ILog.Activar
        _activo = True
    End Sub

    Public Sub Desactivar() Implements ILog.Desactivar
        _activo = False
    End Sub

    ''' <summary>
    ''' Empties the log file.
    ''' </summary>
    Public Sub Borrar() Implements ILog.Borrar
        If IO.File.Exists(RutaFichero) Then IO.File.Delete(RutaFichero)
    End Sub

    ''' <summary>
    ''' Appends a dated line to the file (while the log is active) and tells the listeners.
    ''' </summary>
    Public Sub AnyadirMensaje(ByVal Mensaje As String) Implements ILog.AnyadirMensaje
        If Not _activo OrElse String.IsNullOrEmpty(Mensaje) Then Return
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(RutaFichero))
        IO.File.AppendAllText(RutaFichero, String.Format("{0:yyyy-MM-dd HH:mm:ss} {1}{2}", DateTime.Now, Mensaje, Environment.NewLine))
        RaiseEvent MessageLogged(Mensaje)
    End Sub

    Public Sub AnyadirMensaje(ByVal format As String, ParamArray args() As Object) Implements ILog.AnyadirMensaje
        AnyadirMensaje(String.Format(format, args))
    End Sub

    ''' <summary>
    ''' Gets the reception ready: the communications folder (Rutas.Entsal) where packages arrive.
    ''' </summary>
    Public Sub PrepararRecepcion()
        IO.Directory.CreateDirectory(zClsAplicacion.Rutas.Entsal)
        AnyadirMensaje(zClsAplicacion.Rutas.Entsal)
    End Sub

    ''' <summary>
    ''' The package files waiting in the communications folder, oldest first.
    ''' </summary>
    Public ReadOnly Property PaquetesPendientes As List(Of IO.FileInfo)
        Get
            Return New IO.DirectoryInfo(zClsAplicacion.Rutas.Entsal).GetFiles().OrderBy(Function(f) f.LastWriteTime).ToList()
        End Get
    End Property

    Public Sub Dispose() Implements IDisposable.Dispose
        _senders?.Clear()
        _disposedValue = True
    End Sub
End Class
