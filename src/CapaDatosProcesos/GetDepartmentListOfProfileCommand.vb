''' <summary>
''' Binds the department-list-of-profile request and reply to "WebLink_GetDepartmentListOfProfile";
''' only the identifier is overridden, so processing comes from the generic base.
''' </summary>
Public Class GetDepartmentListOfProfileCommand
    Inherits CapaUtil.BdpSocketCommand(Of BrabeRo.WebLink_Comandos_InOut.wsInputGetDepartmentListOfProfile, BrabeRo.WebLink_Comandos_InOut.wsOutputGetDepartmentListOfProfile)

#Region "Interface implementation"
    Public Overrides ReadOnly Property sID As String
        Get
            Return "WebLink_GetDepartmentListOfProfile"
        End Get
    End Property
#End Region

End Class
