' Keeps a result text and a confirmed flag as private state of this partial form class.
Partial Public Class ConfigurationForm

    Private _resultText As String
    Private _confirmed As Boolean

End Class
