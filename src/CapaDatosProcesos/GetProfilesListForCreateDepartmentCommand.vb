' Ties cxfeGetProfilesListCreateDepartment to the create-department profiles input and the shared
' wsOutputGetProfilesList output; all other behavior is inherited from the base.
Imports BrabeRo
Imports LantaZa
Imports CapaUtil

Public Class GetProfilesListForCreateDepartmentCommand
    Inherits RenverelSocketCommand(Of WebLink_Comandos_InOut.wsInputGetProfilesListCreateDepartment, WebLink_Comandos_InOut.wsOutputGetProfilesList)

    Public Overrides ReadOnly Property CommandId As String
        Get
            Return "cxfeGetProfilesListCreateDepartment"
        End Get
    End Property
End Class
