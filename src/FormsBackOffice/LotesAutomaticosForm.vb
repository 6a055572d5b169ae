''' <summary>
''' Designer partial binds the grid to Lotes_Lineas through LotesBindingSource.
''' </summary>
Public Class LotesAutomaticosForm : Inherits CapaUtil.FormBaseVisualConPie


    Private MostrarEnBlanco As Boolean = False
    Private PerfilCambiado As Boolean = False

    Private filaEditando As CapaDatos_Stocks.DsLotes.Lotes_LineasRow ' Usamos esta variable para poder tener localizada la línea que se está editando
    Private valorTemporal As Decimal

End Class
