''' <summary>
''' Binds the POS-employees request and reply to "WebLink_GetPOSEmployees"; only the identifier is
''' overridden, leaving processing to the generic base.
''' </summary>
Public Class GetPosEmployeesCommand
    Inherits CapaUtil.BdpSocketCommand(Of BrabeRo.WebLink_Comandos_InOut.xwsInputGetPOSEmployees, BrabeRo.WebLink_Comandos_InOut.xwsOutputGetPOSEmployees)
#Region "Interface implementation"
    Public Overrides ReadOnly Property sID As String
        Get
            Return "WebLink_GetPOSEmployees"
        End Get
    End Property
#End Region

End Class
