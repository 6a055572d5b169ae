' Handles a click on the fast-food definition button by asynchronously requesting the fast-food
' definition from the fast-food API through TinyApiClient.TinyApiClientRequest.
Imports Handys.Interfaces_públicas
Imports System.Data.SqlClient
Imports System.Dynamic
Imports System.Management
Imports CapaUtil
Imports CapaDatos
Imports Handys.DsSol
Imports Handys.DsSol.T_SolDataTable
Imports System.Net.NetworkInformation
Imports CapaDatosProcesos
Imports CapaVisualizacion.CapturadorPantalla
Imports CapaDatosProcesos.ExportadorVentas.Formatos
Imports CapaDatosProcesos.TinyApiRenverel.TinyApiGenericResponses
Imports System.Data.Odbc
Imports CapaDatosProcesos.RedSysModule.Classes
Imports CapaDatosProcesos.PasarelasPago.PayTef
Imports CapaDatosProcesos.PasarelasPago.PayTef.Enums
Imports CapaDatosProcesos.PasarelasPago.PayTef.Resultados
Imports CapaDatosProcesos.RestApiPublic.V1_9.Transactions
Imports CapaDatosProcesos.PasarelasPago

Partial Public Class ZalleroTestForm

#Region "Métodos"

    ''' <summary>
    ''' Being Async Sub, the handler returns control to the UI thread while awaiting, and any
    ''' exception from the request is raised on the form's synchronization context instead of
    ''' reaching a caller.
    ''' </summary>
    Private Async Sub ButtonGetFastFoodDefinition_Click(sender As Object, e As EventArgs) Handles GetFastFoodDefinitionButton.Click
        ' The handler completes only after the API call responds.
        With Await TinyApiClient.TinyApiClientRequest.GetFastFoodDefinitionFromFastFoodApi()
        End With
    End Sub

#End Region

End Class
