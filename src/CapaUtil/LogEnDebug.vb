''' <summary>
''' Implements ILog by discarding every message. Activo is always True, the switch and clear methods
''' do nothing, and the format overload falls back to the raw format text on a FormatException
''' before passing it to the empty single-string overload.
''' </summary>
Public Class LogEnDebug
    Implements ILog


    Public Property MaxMensajes As Integer Implements ILog.MaxMensajes

    Public ReadOnly Property Activo As Boolean Implements ILog.Activo
        Get
            Return True
        End Get
    End Property

    Public Sub Activar() Implements ILog.Activar

    End Sub

    Public Sub Borrar() Implements ILog.Borrar

    End Sub

    Public Sub Desactivar() Implements ILog.Desactivar

    End Sub

    Public Sub AnyadirMensaje(Mensaje As String) Implements ILog.AnyadirMensaje

    End Sub

    Public Sub AnyadirMensaje(format As String, ParamArray args() As Object) Implements ILog.AnyadirMensaje
        Try
            Me.AnyadirMensaje(String.Format(format, args))
        Catch ex As FormatException
            Me.AnyadirMensaje(format)
        End Try
    End Sub
End Class
