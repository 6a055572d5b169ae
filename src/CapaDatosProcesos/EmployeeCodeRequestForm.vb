''' <summary>
''' Holds four private state fields, one of them typed by the public EntryMode enum, whose Default
''' value is zero.
''' </summary>
Public Class EmployeeCodeRequestForm
    Private DiasCalculadora As Decimal
    Private PrimeraEntrada As Boolean
    Private Codigo As Integer
    Private Modo As EntryMode

    Public Enum EntryMode
        [Default] = 0
        Alternate = 1
    End Enum

End Class
