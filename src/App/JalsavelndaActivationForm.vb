' Declares a class holding two private values and one private event-source field.
Imports CapaUtil

Public Class JalsavelndaActivationForm
    Private Tipo As Integer
    ''' <summary>
    ''' WithEvents lets methods in this class handle its events with Handles clauses.
    ''' </summary>
    Private WithEvents Foco As CapaUtil.zClsFoco
    Private Texto As String

End Class
