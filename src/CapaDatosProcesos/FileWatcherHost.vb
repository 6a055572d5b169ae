' Holds a FileSystemWatcher, bound WithEvents so handlers can attach to its events, together with
' the watched path, the filter, the last file name and a lock object. It exposes Changed, Deleted
' and Renamed events. IWatchNotifier declares the reset and change callbacks for consumers.
Imports System.IO

Friend Class FileWatcherHost

    Private WithEvents _watcher As FileSystemWatcher
    Private _path As String
    Private _filter As String
    Private _lastFileName As String
    Private _lock As Object

    Public Event Changed As ChangedHandler
    Public Event Deleted As DeletedHandler
    Public Event Renamed As RenamedHandler

    Public Interface IWatchNotifier
        Sub NotifyReset()
        Sub NotifyChange(ByVal fileName As String, ByVal fullPath As String)
    End Interface

    Public Delegate Sub ChangedHandler(ByVal fileName As String, ByVal fullPath As String)
    Public Delegate Sub DeletedHandler()
    Public Delegate Sub RenamedHandler(ByVal oldName As String, ByVal newName As String)

End Class
