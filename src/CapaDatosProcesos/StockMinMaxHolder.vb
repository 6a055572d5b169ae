''' <summary>
''' Holds a DTMinMax stock table through WithEvents, so its table events can be handled.
''' </summary>
Public Class StockMinMaxHolder

	Private WithEvents tDTminMaxStock As CapaDatos_Stocks.DsStock.DTMinMaxDataTable

End Class
