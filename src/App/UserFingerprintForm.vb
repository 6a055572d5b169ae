' Declares an empty form class, importing data, grid, list-view and SQL client namespaces into
' scope.
Imports CapaDatos
Imports Infragistics.Win.UltraWinGrid
Imports System.Data.SqlClient
Imports CapaUtil
Imports Infragistics.Win.UltraWinListView
Imports CapaDatos_Gestion
Imports Servidor_AplicacionesBDP


Public Class UserFingerprintForm

End Class
