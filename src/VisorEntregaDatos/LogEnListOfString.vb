''' <summary>
''' Keeps log messages in memory, in arrival order, in the public ListaLog list. The formatted
''' overload builds the string and hands it to the plain overload, which drops null or empty
''' messages.
''' </summary>
Public Class LogEnListOfString
    Implements ILog

    Public ListaLog As List(Of String) = New List(Of String)
    Private mActivo As Boolean = True

    Public Sub AnyadirMensaje(Mensaje As String) Implements ILog.AnyadirMensaje
        If String.IsNullOrEmpty(Mensaje) Then Exit Sub
        ListaLog.Add(Mensaje)
    End Sub
    Public Sub AnyadirMensaje(format As String, ByVal ParamArray args() As Object) Implements ILog.AnyadirMensaje
        Try
            AnyadirMensaje(String.Format(format, args))
        Catch ex As FormatException
            ' A format string that doesn't match its arguments is logged as raw text, so a bad
            ' pattern never throws to the caller.
            AnyadirMensaje(format)
        End Try
    End Sub
    Public ReadOnly Property Activo As Boolean Implements ILog.Activo
        Get
            Return mActivo
        End Get
    End Property
    Public Sub Borrar() Implements ILog.Borrar
        ListaLog.Clear()
    End Sub

    Public Sub Activar() Implements ILog.Activar
        mActivo = True
    End Sub

    Public Sub Desactivar() Implements ILog.Desactivar
        mActivo = False
    End Sub

    Property MaxMensajes As Integer = 0 Implements ILog.MaxMensajes

End Class
