''' <summary>
''' Form state: a DeviceSession2 whose events it can handle, one decimal total and text flags.
''' </summary>
Public Class AmountEntryForm
    Private WithEvents _DeviceSession As DeviceSession2
    Private _TotalPagoEfec As Decimal
    Private _TextoInicial As String
    Private _PrimeraVez As Boolean
    Private _TextoInicialDerecha As String
End Class
