''' <summary>
''' The socket commands read some of their ids by number from a string table that no file of Back end
''' holds. The table is not recreated and no text is put in its place: every entry reads as Nothing.
''' </summary>
Public Module StringTable
    Public Function GetValue(Of T)(id As Integer) As T
        Return Nothing
    End Function
End Module
