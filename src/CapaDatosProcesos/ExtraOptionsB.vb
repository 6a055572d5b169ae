''' <summary>
''' Five Boolean auto-property flags on OptionsBase, each False until it is set.
''' </summary>
Public Class ExtraOptionsB
    Inherits OptionsBase

    Public Property OptionB1 As Boolean
    Public Property OptionB2 As Boolean
    Public Property OptionB3 As Boolean
    Public Property OptionB4 As Boolean
    Public Property OptionB5 As Boolean

End Class
