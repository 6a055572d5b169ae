Imports System.Resources
Imports CapaDatosProcesos
Imports CapaRecursos
Imports CapaUtil
Imports CapaDatos
Imports FormsBasicos
Imports FormsBackOffice
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.AppStyling

Partial Public Class MessageSendForm

#Region "Declaraciones"

    Private descriptionsTable As DsCoDesc.DtCoDescDataTable
    Private messageText As String
    ''' <summary>
    ''' The list stays Nothing until it is assigned, so it must be created before any ids are added.
    ''' </summary>
    Private recipientIds As List(Of Integer)
    ''' <summary>
    ''' Starts False, as every Boolean field does, until the form sets it.
    ''' </summary>
    Private isReady As Boolean
    Private recipientButtons As List(Of CapaUtil.TellaNoBotonSinFoco)

#End Region

End Class
