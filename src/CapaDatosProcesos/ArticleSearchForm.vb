' Shows this form as a modal dialog and returns whatever resultValue holds when it closes.
Imports CapaDatos
Imports CapaDatos.CentralAhora
Imports CapaDatos.DescargasParaVentas
Imports CapaUtil.Utilidades
Imports Infragistics.Win.UltraWinGrid
Imports CapaDatos.Consultas
Imports CapaRecursos

Public Class ArticleSearchForm
    Dim resultValue As Object
    Dim stateFlag As Boolean
    Private currentRow As UltraGridRow
    Private articlesTable As DataTable

    Public Overloads Function VerFormulario() As Object
        ' Cleared first, so a value left from an earlier call is not returned unless set again.
        resultValue = Nothing
        ShowDialog()
        Return resultValue
    End Function
End Class
