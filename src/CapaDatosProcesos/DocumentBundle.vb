''' <summary>
''' Pairs a session context with the document printer it uses.
''' </summary>
Public Class DocumentBundle

    Private _session As SessionContext
    Private _printer As DocumentPrinter

End Class
