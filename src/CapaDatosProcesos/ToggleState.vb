Public Class ToggleState
    ''' <summary>
    ''' Starts False, with _lastChange at 0, until first assigned.
    ''' </summary>
    Private _state As Boolean
    Private _lastChange As Long

    Public Sub New(ByVal code As Long, ByVal success As Boolean)
        _lastChange = code
        _state = success
    End Sub

    ''' <summary>
    ''' The value worked out (a new article code).
    ''' </summary>
    Public ReadOnly Property Code As Long
        Get
            Return _lastChange
        End Get
    End Property

    ''' <summary>
    ''' True when Code could be worked out.
    ''' </summary>
    Public ReadOnly Property Success As Boolean
        Get
            Return _state
        End Get
    End Property
End Class
