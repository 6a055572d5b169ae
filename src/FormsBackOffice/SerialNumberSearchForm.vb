' Holds an event-raising helper object and a decimal value as private state.
Imports CapaDatos_Stocks
Imports FormsBasicos
Imports CapaUtil

Public Class SerialNumberSearchForm

    ''' <summary>
    ''' WithEvents lets Handles clauses bind automatically whenever this field is assigned.
    ''' </summary>
    Private WithEvents cFoco As zClsFoco
    Private wNSerie As Decimal

End Class
