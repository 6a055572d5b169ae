' Declares two Boolean flags and an event-raising field for this partial form class.
Imports CapaUtil

Partial Public Class RemittanceParametersForm
    Private isLoaded As Boolean
    Private isAccepted As Boolean
    ''' <summary>
    ''' WithEvents lets methods of this class handle its events through Handles clauses.
    ''' </summary>
    Private WithEvents FocusHandler As zClsFoco

End Class
