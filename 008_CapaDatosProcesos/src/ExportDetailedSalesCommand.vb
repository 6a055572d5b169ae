Imports BrabeRo
Imports LantaZa
Imports CapaUtil

Public Class ExportDetailedSalesCommand
    Inherits RenverelSocketCommand(Of WebLink_Comandos_InOut.wsInputExportDetailedSales, WebLink_Comandos_InOut.wsOutputExportDetailedSales)

    Public Overrides ReadOnly Property CommandId As String
        Get
            ' The identifier differs from the file name, so search for cxfeExportDetailedSales
            ' when tracing this command.
            Return "cxfeExportDetailedSales"
        End Get
    End Property
End Class
