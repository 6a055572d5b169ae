Partial Public Class TerminalChangeForm
End Class
