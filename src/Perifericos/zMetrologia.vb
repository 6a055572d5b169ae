Option Explicit On

''' <summary>
''' The point of sale's metrology settings: weight and unit symbols, currency and decimals.
''' A scale that reads them from the device (Dibal) writes them here; the other scales check
''' theirs against these (HAL_Balanza.zComprobacionMetrologica) and tickets print with them.
''' </summary>
Public Module zMetrologia

    Public UnidadPesajePeso As String = "kg"
    Public UnidadPesajeUnit As String = "ud"
    Public Moneda As String = "€"
    Public DecimalesTara As Integer = 3
    Public DecimalesPeso As Integer = 3
    Public DecimalesMoneda As Integer = 2

End Module
