' Form holding a private multimedia string and exposed explosion animation settings.
Imports CapaRecursos
Imports CapaUtil

Public Partial Class SlideshowOptionsForm
    Inherits FormBaseVisualConPie

    Private Multimedia As String
    Public Property Settings As ExplosionAnimator.ExplosionSettings
End Class
