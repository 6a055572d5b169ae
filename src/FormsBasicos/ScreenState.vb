''' <summary>
''' The state a screen keeps of itself (OnlineUpdateForm, TouchKeyboardForm); no screen sets it
''' beyond its start.
''' </summary>
Public Enum ScreenState
    Inicial = 0
End Enum
