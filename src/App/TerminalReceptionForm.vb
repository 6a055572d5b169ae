''' <summary>
''' Declares a class holding a timer whose events can be handled, plus a Boolean flag.
''' </summary>
Public Class TerminalReceptionForm

    Private WithEvents ti_Timer_Espera As Timer
    Private indicador As Boolean

End Class
