' A result carrying a TerminalRowHolder with a status from -2 to 2, also answering xwsOutputGetPOS
' requests; subclasses may read or replace the protected data.
Imports BrabeRo.WebLink_Comandos_InOut

Partial Public Class PosQuery
    Implements IResultSet(Of PosQuery.PosQueryKind, TerminalRowHolder), IRequestHandler(Of xwsOutputGetPOS)

    Private _kind As PosQueryKind
    Protected _posData As TerminalRowHolder

    Public Enum PosQueryKind As Integer
        PosQueryKindNegativeTwo = -2
        PosQueryKindNegativeOne = -1
        PosQueryKindZero = 0
        PosQueryKindOne = 1
        PosQueryKindTwo = 2
    End Enum
End Class
