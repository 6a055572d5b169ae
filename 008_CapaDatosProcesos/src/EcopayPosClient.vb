Imports CapaUtil

Partial Public Class EcopayPosClient : Implements IDisposable

    ' Constantes con los datos básicos de la conexión.
    Private Const JsonContentType As String = "application/json"
    Private Const DefaultToken As String = ""
    Private Const ApiVersion As Integer = 2
    ''' <summary>
    ''' Integer constant; a TCP port must lie between 0 and 65535.
    ''' </summary>
    Private Const DefaultPort As Integer = 2031
    Private Const ApplicationName As String = "ecopayPOS"

    Private _baseUri As Uri
    Private _log As ILog             ' Log.
    Private _disposed As Boolean ' Marca si el metodo dispose ya ha sido llamado.


    Public Sub Dispose() Implements IDisposable.Dispose
        _disposed = True
    End Sub
End Class
