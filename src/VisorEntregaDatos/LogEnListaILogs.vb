''' <summary>
''' Forwards every log call to a fixed set of ILog instances, in the order they were given. A
''' formatted message is built once here and the finished string goes to each child. Activar and
''' Desactivar also set a local flag, which Activo reports.
''' </summary>
Public Class LogEnListaILogs
    Implements ILog
    Private mListaLogs As List(Of ILog)
    ''' <summary>
    ''' False until Activar is first called, whatever state the children are in.
    ''' </summary>
    Private mActivo As Boolean

    Public Sub New(ParamArray ilogs As ILog())
        ' Calling New with no arguments gives an empty list, so every later call does nothing.
        mListaLogs = New List(Of ILog)(ilogs)
    End Sub

    Public Sub AnyadirMensaje(Mensaje As String) Implements ILog.AnyadirMensaje
        mListaLogs.ForEach(Sub(x) x.AnyadirMensaje(Mensaje))
    End Sub

    Public Sub AnyadirMensaje(format As String, ByVal ParamArray args() As Object) Implements ILog.AnyadirMensaje
        Try
            AnyadirMensaje(String.Format(format, args))
        Catch ex As FormatException
            AnyadirMensaje(format)
        End Try
    End Sub

    Property MaxMensajes As Integer Implements ILog.MaxMensajes

    Public Sub Activar() Implements ILog.Activar
        mListaLogs.ForEach(Sub(x) x.Activar())
        mActivo = True
    End Sub

    Public ReadOnly Property Activo As Boolean Implements ILog.Activo
        Get
            Return mActivo
        End Get
    End Property

    Public Sub Borrar() Implements ILog.Borrar
        mListaLogs.ForEach(Sub(x) x.Borrar())
    End Sub

    Public Sub Desactivar() Implements ILog.Desactivar
        mListaLogs.ForEach(Sub(x) x.Desactivar())
        mActivo = False
    End Sub

End Class
