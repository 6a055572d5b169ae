''' <summary>
''' A two-state switch; Disabled is 0, so a default value reads as Disabled.
''' </summary>
Public Enum FeatureToggle

    Disabled = 0
    Enabled = 1

End Enum
