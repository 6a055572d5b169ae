' Declares a form class that keeps a loaded flag and string arrays of server and instance names.
Imports System.Data.SqlClient
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinGrid
Imports CapaDatos.UtilidadesRed
Imports CapaRecursos.Recursos
Imports Perifericos
Imports CapaDatos.UtilidadesDatos
Imports CapaRecursos

Public Class InstanceSelectionForm
    Private isLoaded As Boolean
    ''' <summary>
    ''' Both arrays are declared without bounds, so each stays Nothing until assigned.
    ''' </summary>
    Private serverNames(), instanceNames() As String
End Class
