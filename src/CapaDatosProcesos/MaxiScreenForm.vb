' Holds a MaxiPantallas dataset, its header row, a line total and an advance flag. Dispose
' releases the dataset once, and any later call returns at once.
Imports CapaDatos.DsMaxiPantallas

Partial Public Class MaxiScreenForm : Implements IDisposable

    Private _dataSet As CapaDatos.DsMaxiPantallas
    Private _header As MaxiPantalla_CabeceraRow
    Private _lineTotal As Decimal
    Private _advance As Boolean
    Private _disposed As Boolean

    Public Sub Dispose() Implements IDisposable.Dispose
        If _disposed Then Return
        If _dataSet IsNot Nothing Then _dataSet.Dispose()
        _disposed = True
    End Sub

End Class
