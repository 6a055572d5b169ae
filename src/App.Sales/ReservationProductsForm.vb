' Partial form part holding a selected color row, an index and a decimal ceiling.
Imports CapaUtil
Imports CapaDatos
Imports CapaRecursos
Imports CapaUtil.zPLU

Partial Public Class ReservationProductsForm
    Inherits CapaUtil.FormBaseVisualConPie

    Public _selectedColorRow As DsColoresTpv.ColoresTpvRow

    Private _index As Integer

    ''' <summary>
    ''' Constant ceiling of 99,999,999.
    ''' </summary>
    Private Const MaxValue As Decimal = 99999999D

End Class
