' Logger implementing CapaUtil.ILog, holding a log header string and a debug flag.
Imports CapaUtil
Imports ILog = CapaUtil.ILog

Partial Public Class FileLogger
  Implements ILog


#Region "Miembros"
  Private m_CabeceraLog As String
  Private m_ModoDebug As Boolean

#End Region

End Class
