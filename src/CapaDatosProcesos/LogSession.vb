' Holds a session ID, a HotelChargeData list, a read-only directory and an ILog. _running is
' Shared, so one value is common to every instance, and Dispose only sets the disposed flag.
Imports System.IO
Imports CapaUtil

Partial Public Class LogSession
    Implements IDisposable

    Private _sessionId As String
    Private _charges As List(Of HotelChargeData)
    Private ReadOnly _directory As DirectoryInfo
    Private Shared _running As Boolean
    Private _log As ILog
    Private _disposedValue As Boolean

    Public Sub Dispose() Implements IDisposable.Dispose
        _disposedValue = True
    End Sub
End Class
