' Answers the id "createdeptoinprofilelist" with the wsInputCreateDepartmentInProfileList and
' wsOutputCreateDepartmentInProfileList types on RenverelSocketCommand.
Imports BrabeRo.WebLink_Comandos_InOut

Public Class CreateDepartmentInProfileListCommand
    Inherits CapaUtil.RenverelSocketCommand(Of wsInputCreateDepartmentInProfileList, wsOutputCreateDepartmentInProfileList)

    Public Overrides ReadOnly Property sID As String
        Get
            Return "createdeptoinprofilelist"
        End Get
    End Property

End Class
