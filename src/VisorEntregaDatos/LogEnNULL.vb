''' <summary>
''' Null-object logger that accepts every ILog call and does nothing, so callers can hold an ILog
''' without checking for Nothing.
''' </summary>
Public Class LogEnNULL
    Implements ILog

    Public Sub Activar() Implements ILog.Activar

    End Sub

    Public ReadOnly Property Activo As Boolean Implements ILog.Activo
        Get
            ' Always False, even after Activar.
            Return False
        End Get
    End Property

    Public Sub AnyadirMensaje(Mensaje As String) Implements ILog.AnyadirMensaje

    End Sub

    ''' <summary>
    ''' String.Format still runs and any FormatException is swallowed, even though the result is
    ''' discarded.
    ''' </summary>
    Public Sub AnyadirMensaje(format As String, ByVal ParamArray args() As Object) Implements ILog.AnyadirMensaje
        Try
            AnyadirMensaje(String.Format(format, args))
        Catch ex As FormatException
            AnyadirMensaje(format)
        End Try

    End Sub

    Public Sub Borrar() Implements ILog.Borrar

    End Sub

    Public Sub Desactivar() Implements ILog.Desactivar

    End Sub

    Public Property MaxMensajes As Integer Implements ILog.MaxMensajes
End Class
