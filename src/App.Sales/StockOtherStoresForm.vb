' Partial form built on CapaUtil.FormBaseVisual that keeps an article's decimal identifier and its
' string code as private state.
Partial Public Class StockOtherStoresForm
    Inherits CapaUtil.FormBaseVisual


#Region "Propiedades de Clase _____________________________________________________________________"

    Private articleId As Decimal
    Private articleCode As String

#End Region

#Region "Propiedades PUBLIC _______________________________________________________________________"

#End Region

End Class
