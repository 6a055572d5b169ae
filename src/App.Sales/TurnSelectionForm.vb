''' <summary>
''' Keeps a current turn number and a turn format string as private state.
''' </summary>
Public Class TurnSelectionForm

    Private NumTurnoActual As Integer
    Private FormatoTurno As String
End Class
