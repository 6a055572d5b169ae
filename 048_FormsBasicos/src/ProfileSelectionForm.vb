Imports CapaRecursos
Imports CapaUtil
Imports traducs.translator

''' <summary>
''' Grid, select buttons and accept/cancel buttons are built in the designer half.
''' </summary>
Public Class ProfileSelectionForm
    Inherits FormBaseVisualConPie

    Private _EsCambio As Boolean
    Private _Perfiles As Decimal()

End Class
