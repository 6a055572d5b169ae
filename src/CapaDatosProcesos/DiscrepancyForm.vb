' Declares a form derived from FormBaseVisualConPie that holds a TicketCounter with events, three
' flags that start false, and a date.
Imports System.Data.SqlClient
Imports CapaDatos
Imports CapaUtil
Imports CapaRecursos

Public Class DiscrepancyForm
    Inherits CapaUtil.FormBaseVisualConPie

    Private zClsFoco As CapaUtil.zClsFoco
    ''' <summary>
    ''' WithEvents lets Handles clauses bind to this counter's events, and assigning a new instance
    ''' moves those handlers to it.
    ''' </summary>
    Private WithEvents tb As TicketCounter

    Private Defininesx As Boolean = False
    Private comienzoTransaccion As Boolean = False
    Private huboPayment As Boolean = False
    ''' <summary>
    ''' Holds DateTime.MinValue until it is assigned.
    ''' </summary>
    Private fechaDesdeCompleta As DateTime

End Class
