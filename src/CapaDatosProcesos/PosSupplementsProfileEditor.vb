' Implements IResultSet twice with the same status type, once for ExportNoteData and once for
' POSSupplementsProfile, and answers wsOutputGetPOSSupplementsProfile requests, with a status from
' -2 to 7. The two GetData members differ only in return type, so Visual Basic needs them as
' separately named methods.
Imports BrabeRo.WebLink_Comandos_InOut

Partial Public Class PosSupplementsProfileEditor
    Implements IResultSet(Of PosSupplementsProfileEditor.PosSupplementsProfileKind, ExportNoteData), IResultSet(Of PosSupplementsProfileEditor.PosSupplementsProfileKind, POSSupplementsProfile), IRequestHandler(Of wsOutputGetPOSSupplementsProfile)

    Private _kind As PosSupplementsProfileKind
    Protected _currentProfile As ExportNoteData

    Public Enum PosSupplementsProfileKind As Integer
        PosSupplementsProfileKindNegativeTwo = -2
        PosSupplementsProfileKindNegativeOne = -1
        PosSupplementsProfileKindZero = 0
        PosSupplementsProfileKindOne = 1
        PosSupplementsProfileKindTwo = 2
        PosSupplementsProfileKindThree = 3
        PosSupplementsProfileKindFour = 4
        PosSupplementsProfileKindFive = 5
        PosSupplementsProfileKindSix = 6
        PosSupplementsProfileKindSeven = 7
    End Enum
End Class
