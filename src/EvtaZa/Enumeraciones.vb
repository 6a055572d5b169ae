''' <summary>
''' Declares a public enumeration whose two members are numbered 1 and 2.
''' </summary>
Public Module Enumeraciones

    Public Enum PantallaSelectorMotorSQL
        MinimoXP = 1
        MinimoWin7 = 2
    End Enum

End Module
