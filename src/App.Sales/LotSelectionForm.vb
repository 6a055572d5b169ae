Imports CapaDatos
Imports CapaDatos_Stocks
Imports CapaRecursos
Imports CapaUtil

Public Class LotSelectionForm


#Region "Variables"

    ''' <summary>
    ''' Typed lot-lines table from DsStockLotes, so its rows carry typed columns.
    ''' </summary>
    Private lotLinesTable As DsStockLotes.StockLotes_LineasDataTable
    Private articleCode As String
    Private quantity As Decimal

    ''' <summary>
    ''' These three Boolean flags start as False, the Visual Basic default.
    ''' </summary>
    Private showAllLots As Boolean
    Private loading As Boolean
    Private confirmed As Boolean

#End Region

End Class
