''' <summary>
''' Implements ILog by storing messages in the public ListaLog list and skipping null or empty ones.
''' Activar and Desactivar only flip the Activo flag, which AnyadirMensaje never checks, and
''' MaxMensajes is kept without limiting the list. When String.Format throws, the format overload
''' logs the raw format text.
''' </summary>
Public Class LogEnListOfString
    Implements ILog

    Public ListaLog As New List(Of String)
    Private mActivo As Boolean = True



    Public Property MaxMensajes As Integer = 0 Implements ILog.MaxMensajes

    Public ReadOnly Property Activo As Boolean Implements ILog.Activo
        Get
            Return mActivo
        End Get
    End Property

    Public Sub Activar() Implements ILog.Activar
        mActivo = True
    End Sub

    Public Sub Borrar() Implements ILog.Borrar
        ListaLog.Clear()
    End Sub

    Public Sub Desactivar() Implements ILog.Desactivar
        mActivo = False
    End Sub

    Public Sub AnyadirMensaje(Mensaje As String) Implements ILog.AnyadirMensaje
        If Not String.IsNullOrEmpty(Mensaje) Then

            ListaLog.Add(Mensaje)

        End If
    End Sub

    Public Sub AnyadirMensaje(format As String, ParamArray args() As Object) Implements ILog.AnyadirMensaje
        Try
            Me.AnyadirMensaje(String.Format(format, args))
        Catch ex As FormatException
            Me.AnyadirMensaje(format)
        End Try
    End Sub
End Class
