''' <summary>
''' Declares only the command name and the request and reply types; no processing of its own is
''' shown here.
''' </summary>
Public Class GetProfilesListCommand
    Inherits CapaUtil.BdpSocketCommand(Of BrabeRo.WebLink_Comandos_InOut.wsInputGetProfilesList, BrabeRo.WebLink_Comandos_InOut.wsOutputGetProfilesList)

#Region "Interface implementation"
    Public Overrides ReadOnly Property sID As String
        Get
            ' Literal command name; renaming the class does not change it.
            Return "WebLink_GetProfilesList"
        End Get
    End Property
#End Region

End Class
