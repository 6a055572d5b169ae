Partial Public Class PrinterGateway
End Class

Partial Public Class TerminalGateway

End Class
