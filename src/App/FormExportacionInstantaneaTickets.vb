' Declares the class with an empty body, adding no members or behavior.
Imports CapaUtil
Imports System.Data.SqlClient
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports System.Windows.Forms
Imports CapaDatos

Public Class FormExportacionInstantaneaTickets

End Class
