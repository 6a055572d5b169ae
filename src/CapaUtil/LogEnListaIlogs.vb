''' <summary>
''' Implements ILog by forwarding each call to the constructor's logs in their given order. Activo
''' reflects only this object's own flag, which starts False until Activar runs, whatever the inner
''' logs report. Formatting happens once here, falling back to the raw format text on a
''' FormatException, so every inner log receives the same finished string.
''' </summary>
Public Class LogEnListaILogs
    Implements ILog

    Private mListaLogs As List(Of ILog)
    Private mActivo As Boolean

    Public Property MaxMensajes As Integer Implements ILog.MaxMensajes

    Public Sub New(ParamArray ilogs() As ILog)
        Me.mListaLogs = New List(Of ILog)(ilogs)
    End Sub
    Public ReadOnly Property Activo As Boolean Implements ILog.Activo
        Get
            Return mActivo
        End Get
    End Property

    Public Sub Activar() Implements ILog.Activar
        mListaLogs.ForEach(Sub(x) x.Activar())
        mActivo = True
    End Sub

    Public Sub Borrar() Implements ILog.Borrar
        mListaLogs.ForEach(Sub(x) x.Borrar())
    End Sub

    Public Sub Desactivar() Implements ILog.Desactivar
        mListaLogs.ForEach(Sub(x) x.Desactivar())
        mActivo = False
    End Sub

    Public Sub AnyadirMensaje(Mensaje As String) Implements ILog.AnyadirMensaje
        mListaLogs.ForEach(Sub(x) x.AnyadirMensaje(Mensaje))
    End Sub

    Public Sub AnyadirMensaje(format As String, ParamArray args() As Object) Implements ILog.AnyadirMensaje
        Try
            Me.AnyadirMensaje(String.Format(format, args))
        Catch ex As FormatException
            Me.AnyadirMensaje(format)
        End Try
    End Sub
End Class
