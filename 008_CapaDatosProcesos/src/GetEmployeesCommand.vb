''' <summary>
''' Declares only the command name and the request and reply types for the employee list.
''' </summary>
Public Class GetEmployeesCommand
    Inherits CapaUtil.BdpSocketCommand(Of BrabeRo.WebLink_Comandos_InOut.xwsInputGetEmployees, BrabeRo.WebLink_Comandos_InOut.xwsOutputGetEmployees)
#Region "Interface implementation"
    Public Overrides ReadOnly Property sID As String
        Get
            ' Literal command name; renaming the class does not change it.
            Return "WebLink_GetEmployees"
        End Get
    End Property
#End Region

End Class
