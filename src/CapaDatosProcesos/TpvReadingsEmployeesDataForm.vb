''' <summary>
''' Keeps two DataTable fields and the Boolean flag myQuatroIniciado as form state.
''' </summary>
Public Class TpvReadingsEmployeesDataForm
    Private myTablaLecturas, myTablaResumen As DataTable
    Private myQuatroIniciado As Boolean
End Class
