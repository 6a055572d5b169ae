Imports ILog = CapaUtil.ILog

' The rest of the file log: its messages, while active, go one a line to the file named after its
' header in the program's folder.
Partial Public Class FileLogger

  Public Sub New(ByVal Cabecera As String)
    m_CabeceraLog = Cabecera
  End Sub

  Private ReadOnly Property Fichero As String
    Get
      Return IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, m_CabeceraLog & ".log")
    End Get
  End Property

  Public Sub AnyadirMensaje(Mensaje As String) Implements ILog.AnyadirMensaje
    If Not m_ModoDebug Then Return
    IO.File.AppendAllText(Fichero, String.Format("{0:yyyy-MM-dd HH:mm:ss} {1}: {2}{3}", Date.Now, m_CabeceraLog, Mensaje, Environment.NewLine))
  End Sub

  Public Sub AnyadirMensaje(format As String, ParamArray args() As Object) Implements ILog.AnyadirMensaje
    AnyadirMensaje(String.Format(format, args))
  End Sub

  Public Sub Borrar() Implements ILog.Borrar
    If IO.File.Exists(Fichero) Then IO.File.Delete(Fichero)
  End Sub

  Public Property MaxMensajes As Integer Implements ILog.MaxMensajes

  Public Sub Activar() Implements ILog.Activar
    m_ModoDebug = True
  End Sub

  Public Sub Desactivar() Implements ILog.Desactivar
    m_ModoDebug = False
  End Sub

  Public ReadOnly Property Activo As Boolean Implements ILog.Activo
    Get
      Return m_ModoDebug
    End Get
  End Property

End Class
