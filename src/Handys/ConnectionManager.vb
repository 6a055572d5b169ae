' Keeps a log, a boolean flag, a monitor form whose events it can handle, and a tray form; it is
' disposable.
Partial Public Class ConnectionManager
    Implements IDisposable

    Private declare_variable_code_digit As Boolean = False
    Private mLog As CapaUtil.ILog

    Private WithEvents Forma_traducible As MonitorBase
    Dim Forma_principal As TrayForm
End Class
