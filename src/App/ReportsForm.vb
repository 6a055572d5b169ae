Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports CapaDatos
Imports CapaUtil
Imports Infragistics.Win.UltraWinGrid
''' <summary>
''' Formulario para copiar al portapapeles un rapport de un ticket
''' </summary>
Public Class ReportsForm

    Private reportIndex As Integer

End Class
