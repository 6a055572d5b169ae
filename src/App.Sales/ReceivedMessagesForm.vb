' Keeps form-wide state in three private fields, which start as Nothing, False and 0 until
' assigned.
Imports CapaDatos
Imports CapaDatos_Comunicaciones
Imports Infragistics.Win.UltraWinGrid
Imports CapaRecursos
Imports CapaDatos_Gestion

Public Class ReceivedMessagesForm

#Region "Variables Globales"

    Private tblMensajes As DataTable
    Private Update As Boolean
    Private MaxIdMensaje As Integer

#End Region

End Class
