' Handles xwsOutputGetPOSes requests with a status from -2 to 1; an unset status reads as
' PosesQueryKindZero.
Imports BrabeRo.WebLink_Comandos_InOut

Partial Public Class PosesQuery
    Implements IRequestHandler(Of xwsOutputGetPOSes)

    Private _kind As PosesQueryKind

    Public Enum PosesQueryKind As Integer
        PosesQueryKindNegativeTwo = -2
        PosesQueryKindNegativeOne = -1
        PosesQueryKindZero = 0
        PosesQueryKindOne = 1
    End Enum
End Class
