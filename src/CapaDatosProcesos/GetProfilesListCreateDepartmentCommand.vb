' Adds no members to BdpSocketCommand over the GetProfilesListCreateDepartment input.
Imports BrabeRo.WebLink_Comandos_InOut

Public Class GetProfilesListCreateDepartmentCommand
    Inherits CapaUtil.BdpSocketCommand(Of wsInputGetProfilesListCreateDepartment, wsOutputGetProfilesList)

End Class
