' A PackageSenderBase that holds a TcpLink connection, declared WithEvents so its events can be
' handled.
Partial Public Class FileLogBuffer
    Inherits PackageSenderBase

    Private WithEvents connection As TcpLink
End Class
