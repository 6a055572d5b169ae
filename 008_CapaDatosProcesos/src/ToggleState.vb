Public Class ToggleState
    ''' <summary>
    ''' Starts False, with _lastChange at 0, until first assigned.
    ''' </summary>
    Private _state As Boolean
    Private _lastChange As Long
End Class
