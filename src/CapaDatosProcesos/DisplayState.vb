''' <summary>
''' Holds a Shared Enabled flag and a Shared Changed event whose handler receives a Boolean.
''' </summary>
Public Class DisplayState
    Public Shared Enabled As Boolean

    Public Shared Event Changed As ChangedHandler

    Public Delegate Sub ChangedHandler(value As Boolean)
End Class
