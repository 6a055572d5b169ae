Imports BrabeRo
Imports LantaZa
Imports CapaUtil

Public Class ExportDetailedSalesCommand
    Inherits BdpSocketCommand(Of WebLink_Comandos_InOut.wsInputExportDetailedSales, WebLink_Comandos_InOut.wsOutputExportDetailedSales)

    Public Overrides ReadOnly Property sID As String
        Get
            ' The identifier differs from the file name, so search for cxfeExportDetailedSales
            ' when tracing this command.
            Return "cxfeExportDetailedSales"
        End Get
    End Property

    ''' <summary>
    ''' The units sold of each article between the dates, by the export template's terminals and
    ''' grouping; a template, date or terminal range that is not valid answers its error.
    ''' </summary>
    Public Overrides Sub EjecutarProceso(pInputParam As WebLink_Comandos_InOut.wsInputExportDetailedSales, pOutputParam As WebLink_Comandos_InOut.wsOutputExportDetailedSales, pSession As IBdpSocketSessionInfo)
        Call New ExportService().BuildExportData(pInputParam.CodigoPlantilla, pInputParam.StartDate, pInputParam.EndDate, New SessionContext()).FillDocuments(pOutputParam)
    End Sub

    Public Overrides Function CrearObjetoSalida(sError As String) As WebLink_Comandos_InOut.wsOutputExportDetailedSales
        Return New WebLink_Comandos_InOut.wsOutputExportDetailedSales With {.ErrorMessage = sError}
    End Function

    Public Overrides Sub onDispose()
    End Sub
End Class
