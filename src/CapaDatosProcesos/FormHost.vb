' Keeps one form of type T, with its events, and a flag recording disposal.
Partial Public Class FormHost(Of T As {System.Windows.Forms.Form, New})
    Implements IDisposable

    Private WithEvents HostedForm As T
    Private disposedValue As Boolean

End Class
