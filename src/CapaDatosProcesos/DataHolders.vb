''' <summary>
''' Three plain property bags with no behaviour: two groups of string slots, five and fifteen, and
''' one holder for a single Long. Nothing here validates the values or links them to each other.
''' </summary>
Public Class FirstTextGroup
    Public Property Part1 As String
    Public Property Part2 As String
    Public Property Part3 As String
    Public Property Part4 As String
    Public Property Part5 As String
End Class

Public Class SecondTextGroup
    Public Property Part1 As String
    Public Property Part2 As String
    Public Property Part3 As String
    Public Property Part4 As String
    Public Property Part5 As String
    Public Property Part6 As String
    Public Property Part7 As String
    Public Property Part8 As String
    Public Property Part9 As String
    Public Property Part10 As String
    Public Property Part11 As String
    Public Property Part12 As String
    Public Property Part13 As String
    Public Property Part14 As String
    Public Property Part15 As String
End Class

''' <summary>
''' Value is a Long, so when it is never set it reads as 0 rather than Nothing.
''' </summary>
Public Class NumericHolder
    Public Property Value As Long
End Class
