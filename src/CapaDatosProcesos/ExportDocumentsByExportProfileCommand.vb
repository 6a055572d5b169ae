Imports BrabeRo.WebLink_Comandos_InOut

''' <summary>
''' Exporta los cabeceras de documentos con un perfil de documentos
''' </summary>
Public Class ExportDocumentsByExportProfileCommand
    Inherits CapaUtil.BdpSocketCommand(Of wsInputExportDocumentsByExportProfile, wsOutputExportDocumentsByExportProfile)

    Public Overrides ReadOnly Property sID As String
        Get
            ' The command id is resolved through StringTable. Changing this key changes which id
            ' the command answers to.
            Return StringTable.GetValue(Of String)(2144687880)
        End Get
    End Property
End Class
