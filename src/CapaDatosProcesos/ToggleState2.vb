''' <summary>
''' An on/off switch; Off is 0, so a default value reads as Off.
''' </summary>
Public Enum ToggleState2

    Off = 0
    [On] = 1

End Enum
