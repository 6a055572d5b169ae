' Tracks the form's current button mode, one of two, and exposes it read-only.
Partial Public Class FocuslessButtonForm

    ''' <summary>
    ''' Until assigned, this holds Primary, the enum's zero value.
    ''' </summary>
    Private _currentMode As ButtonMode

    Public Enum ButtonMode
        Primary
        Secondary
    End Enum

    Public ReadOnly Property CurrentMode() As ButtonMode
        Get
            Return _currentMode
        End Get
    End Property

End Class
