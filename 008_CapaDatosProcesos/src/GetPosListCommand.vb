''' <summary>
''' Declares only the command name and the request and reply types for the terminal list.
''' </summary>
Public Class GetPosListCommand
    Inherits CapaUtil.BdpSocketCommand(Of BrabeRo.WebLink_Comandos_InOut.wsInputGetPOSList, BrabeRo.WebLink_Comandos_InOut.wsOutputGetPOSList)

#Region "Interface implementation"
    Public Overrides ReadOnly Property sID As String
        Get
            ' Literal command name; renaming the class does not change it.
            Return "WebLink_GetPOSList"
        End Get
    End Property
#End Region

End Class
