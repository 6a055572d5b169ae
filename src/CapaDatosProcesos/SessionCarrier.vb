''' <summary>
''' Carries a single SessionData in a private field, with no members.
''' </summary>
Public Class SessionCarrier
    Private _session As SessionData
End Class
