''' <summary>
''' Nine independent Boolean flags layered on OptionsBase. Each is an auto-property that starts
''' False and has no validation or link to the others.
''' </summary>
Public Class ExtraOptionsA
    Inherits OptionsBase

    Public Property OptionA1 As Boolean
    Public Property OptionA2 As Boolean
    Public Property OptionA3 As Boolean
    Public Property OptionA4 As Boolean
    Public Property OptionA5 As Boolean
    Public Property OptionA6 As Boolean
    Public Property OptionA7 As Boolean
    Public Property OptionA8 As Boolean
    Public Property OptionA9 As Boolean

End Class
