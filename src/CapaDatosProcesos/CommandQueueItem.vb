''' <summary>
''' A ComponentBase subclass that only nests a four-value kind enumeration, 0 to 3.
''' </summary>
Public Class CommandQueueItem
    Inherits ComponentBase

    Public Enum CommandQueueItemKind As Integer
        CommandQueueItemKindZero = 0
        CommandQueueItemKindOne = 1
        CommandQueueItemKindTwo = 2
        CommandQueueItemKindThree = 3
    End Enum
End Class
