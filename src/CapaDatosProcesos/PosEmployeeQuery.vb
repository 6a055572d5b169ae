' Handles xwsOutputGetPOSEmployees requests with a status from -2 to 2; an unset status reads as
' PosEmployeeQueryKindZero.
Imports BrabeRo.WebLink_Comandos_InOut

Partial Public Class PosEmployeeQuery
    Implements IRequestHandler(Of xwsOutputGetPOSEmployees)

    Private _kind As PosEmployeeQueryKind

    Public Enum PosEmployeeQueryKind As Integer
        PosEmployeeQueryKindNegativeTwo = -2
        PosEmployeeQueryKindNegativeOne = -1
        PosEmployeeQueryKindZero = 0
        PosEmployeeQueryKindOne = 1
        PosEmployeeQueryKindTwo = 2
    End Enum
End Class
