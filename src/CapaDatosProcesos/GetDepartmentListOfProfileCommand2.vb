' Ties cxfeGetAllDepartmentsListOfProfileFE to the GetDepartmentListOfProfile input and output
' types; this identifier is the only override.
Imports BrabeRo
Imports LantaZa
Imports CapaUtil

Public Class GetDepartmentListOfProfileCommand2
    Inherits RenverelSocketCommand(Of WebLink_Comandos_InOut.wsInputGetDepartmentListOfProfile, WebLink_Comandos_InOut.wsOutputGetDepartmentListOfProfile)

    Public Overrides ReadOnly Property CommandId As String
        Get
            Return "cxfeGetAllDepartmentsListOfProfileFE"
        End Get
    End Property
End Class
