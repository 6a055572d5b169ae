' Declares private state fields for a partial form class derived from FormBaseVisualConPie.
Imports CapaUtil
Imports CapaRecursos
Imports CapaRecursos.Recursos
Imports CapaDatos
Imports CapaRecursos.Colores
Imports CapaDatos.clsDBAdapter

Partial Public Class ParkedTicketsForm
    Inherits FormBaseVisualConPie

    Private total As Decimal
    Private loaded As Boolean
    ''' <summary>
    ''' Stays Nothing until assigned, since it has no initializer.
    ''' </summary>
    Private ticketsTable As DataTable
    Private accepted As Boolean

End Class
