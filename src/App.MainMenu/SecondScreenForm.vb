' Declares the form's state: a presentation player, an event-raising display grid, a text value
' and four Boolean flags.
Partial Class SecondScreenForm

    Private presentation As SecondScreenManager.PresentationPlayer
    ''' <summary>
    ''' WithEvents lets Handles clauses bind to whatever object is assigned here, and assigning
    ''' another object moves those handlers to it.
    ''' </summary>
    Private WithEvents Recepcionador_de_Eventos_Del_Hal As Perifericos.HAL_DisplaySegundaPantallaGrid
    Private stateText As String
    Private flag1 As Boolean
    Private flag2 As Boolean
    Private flag3 As Boolean
    Private flag4 As Boolean

End Class
