' A result whose data is a single Boolean, with a status from -2 to 5; an unset status reads as
' OptionSetKindZero.
Partial Public Class OptionSet
    Implements IResultSet(Of OptionSet.OptionSetKind, Boolean)

    Private _kind As OptionSetKind

    Public Enum OptionSetKind As Integer
        OptionSetKindNegativeTwo = -2
        OptionSetKindNegativeOne = -1
        OptionSetKindZero = 0
        OptionSetKindOne = 1
        OptionSetKindTwo = 2
        OptionSetKindThree = 3
        OptionSetKindFour = 4
        OptionSetKindFive = 5
    End Enum
End Class
