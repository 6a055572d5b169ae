' Declares a form based on the shared visual base form, with an event-bound helper created at
' construction and an uninitialized splash field.
Imports CapaDatos_Stocks.DsStocks
Imports CapaDatos_Stocks
Imports CapaDatosProcesos.DsProcesos
Imports CapaUtil.ExtensionesWindows

Public Class StockCheckForm : Inherits CapaUtil.FormBaseVisual


    Private WithEvents FocusHelper As New CapaUtil.zClsFoco
#Region " Ventana de Espera "
    Dim SplashEspere As CapaUtil.SplashEspere

#End Region



End Class
