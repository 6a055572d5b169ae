' Declares a form derived from FormBaseVisualConPie that holds a department table, an article
' table and one grid row reference for each.
Imports System.Data.SqlClient
Imports CapaDatos
Imports Infragistics.Win.UltraWinGrid
Imports CapaUtil

Public Class PluDepartmentSelectionForm
    Inherits CapaUtil.FormBaseVisualConPie
    Private resultObject As Object = Nothing
    Private statusFlag As Boolean = False
    Private tableDepartments As DataTable
    Private tableArticles As DataTable
    ''' <summary>
    ''' Both row fields have no initializer, so they stay Nothing until something assigns them.
    ''' </summary>
    Private rowDepartment As UltraGridRow
    Private rowArticle As UltraGridRow
End Class
