''' <summary>
''' Wraps a SessionContext in a private field, with no members.
''' </summary>
Public Class SessionData
    Private _context As SessionContext
End Class
