''' <summary>
''' The tables a screen puts into its table script, in the order it adds them.
''' </summary>
Public Class TellaNoScripTablas

    Private Shared ReadOnly mTablas As New List(Of DataTable)

    ''' <summary>
    ''' Adds a table to the script once; a table not created yet is skipped.
    ''' </summary>
    Public Shared Sub AddFila(ByVal Tabla As DataTable)
        If Tabla Is Nothing OrElse mTablas.Contains(Tabla) Then Exit Sub
        mTablas.Add(Tabla)
    End Sub

End Class
