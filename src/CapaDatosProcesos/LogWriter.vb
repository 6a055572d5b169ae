' A partial class holding one CapaUtil.ILog in a private field.
Partial Public Class LogWriter

    Private _log As CapaUtil.ILog
End Class
