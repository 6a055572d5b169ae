''' <summary>
''' Binds the export-alternative-codes request and reply to "WebLink_ExportAlternativeCodes"; it
''' overrides nothing but the identifier and leaves processing to the generic base.
''' </summary>
Public Class ExportAlternativeCodesCommand
    Inherits CapaUtil.BdpSocketCommand(Of BrabeRo.WebLink_Comandos_InOut.xwsInputExportAlternativeCodes, BrabeRo.WebLink_Comandos_InOut.xwsOutputExportAlternativeCodes)

#Region "Interface implementation"
    Public Overrides ReadOnly Property sID As String
        Get
            Return "WebLink_ExportAlternativeCodes"
        End Get
    End Property
#End Region

End Class
