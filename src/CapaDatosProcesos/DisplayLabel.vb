''' <summary>
''' Value type exposing one settable Label string; assigning it copies the whole structure.
''' </summary>
Public Structure DisplayLabel
    Private _text1 As String
    Private _text2 As String
    Private _text3 As String
    Private _number1 As Integer
    Private _number2 As Integer
    Private _number3 As Integer

    Public Property Label As String
End Structure
