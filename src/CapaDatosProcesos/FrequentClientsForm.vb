Imports CapaUtil.ModTiposTpv

Partial Public Class FrequentClientsForm
    Inherits CapaUtil.FormBaseVisualConPie

#Region "Variables privadas"

    ''' <summary>
    ''' Holds this partial form's private state: the selected client, a clients data table, paging
    ''' start, sort order and flags.
    ''' </summary>
    Private selectedClient As Object
    Private showAll As Boolean
    Private clientsTable As DataTable
    Private pageStart As Integer
    Private sortOrder As Integer
    Private loading As Boolean

#End Region

End Class
