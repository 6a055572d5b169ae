' Shaped like KitchenMonitorIds but carrying a single DataRow, with a status from -2 to 3 and the
' same wsOutputSetAvisoMonitorCocina request handling.
Imports LantaZa.EstadoEntrega_Comandos_InOut

Partial Public Class KitchenMonitorRow
    Implements IResultSet(Of KitchenMonitorRow.KitchenMonitorRowKind, DataRow), IRequestHandler(Of wsOutputSetAvisoMonitorCocina)

    Private _kind As KitchenMonitorRowKind
    Protected _monitorRow As DataRow

    Public Enum KitchenMonitorRowKind As Integer
        KitchenMonitorRowKindNegativeTwo = -2
        KitchenMonitorRowKindNegativeOne = -1
        KitchenMonitorRowKindZero = 0
        KitchenMonitorRowKindOne = 1
        KitchenMonitorRowKindTwo = 2
        KitchenMonitorRowKindThree = 3
    End Enum
End Class
