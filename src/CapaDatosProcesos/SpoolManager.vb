''' <summary>
''' Shared-only state for the whole process: input, output, error and backup folder paths, a file
''' pattern, a queue of CartHolder items, a Windows Forms timer that ticks on the UI thread, a
''' FileChangeMonitor, and separate lock objects for the queue, the timer and the files.
''' </summary>
Public Class SpoolManager
    Private Shared _pendingCarts As Queue(Of CartHolder)
    Private Shared _inputPath As String
    Private Shared _outputPath As String
    Private Shared _errorPath As String
    Private Shared _backupPath As String
    Private Shared _filePattern As String
    Private Shared _deviceName As String
    Private Shared _userName As String
    Private Shared _lastFile As String
    Private Shared WithEvents spoolTimer As System.Windows.Forms.Timer
    Private Shared _queueLock As Object
    Private Shared _timerLock As Object
    Private Shared _fileLock As Object
    Private Shared _fileMonitor As FileChangeMonitor
End Class
