''' <summary>
''' Declares only the command name and the request and reply types for importing alternative codes.
''' </summary>
Public Class ImportAlternativeCodesCommand
    Inherits CapaUtil.BdpSocketCommand(Of BrabeRo.WebLink_Comandos_InOut.xwsInputImportAlternativeCodes, BrabeRo.WebLink_Comandos_InOut.xwsOutputImportAlternativeCodes)
#Region "Interface implementation"
    Public Overrides ReadOnly Property sID As String
        Get
            ' Literal command name; renaming the class does not change it.
            Return "WebLink_ImportAlternativeCodes"
        End Get
    End Property
#End Region
End Class
