' A result whose data is a list of integer ids with a status from -2 to 3, also handling
' wsOutputSetAvisoMonitorCocina requests; an unset status reads as KitchenMonitorKindZero.
Imports LantaZa.EstadoEntrega_Comandos_InOut

Partial Public Class KitchenMonitorIds
    Implements IResultSet(Of KitchenMonitorIds.KitchenMonitorKind, List(Of Integer)), IRequestHandler(Of wsOutputSetAvisoMonitorCocina)

    Private _kind As KitchenMonitorKind
    Protected _monitorIds As List(Of Integer)

    Public Enum KitchenMonitorKind As Integer
        KitchenMonitorKindNegativeTwo = -2
        KitchenMonitorKindNegativeOne = -1
        KitchenMonitorKindZero = 0
        KitchenMonitorKindOne = 1
        KitchenMonitorKindTwo = 2
        KitchenMonitorKindThree = 3
    End Enum
End Class
