' Partial class part that adds one private Boolean field.
Imports CapaRecursos
Imports CapaUtil

Partial Public Class QuickReservationForm

    ''' <summary>
    ''' Starts as False, the Boolean default, until code assigns it.
    ''' </summary>
    Private accepted As Boolean

End Class
