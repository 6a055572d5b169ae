''' <summary>
''' Keeps one SessionData privately, with no member to reach it.
''' </summary>
Public Class SessionHolder
    Private _session As SessionData
End Class
