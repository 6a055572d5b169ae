Imports BrabeRo.WebLink_Comandos_InOut

''' <summary>
''' Answers createdepartmentandupdateprofile, the department counterpart of
''' createarticleandupdateprofile.
''' </summary>
Public Class CreateDepartmentAndUpdateProfilesCommand

    Inherits CapaUtil.BdpSocketCommand(Of wsInputCreateDepartmentAndUpdateProfiles, wsOutputCreateDepartmentAndUpdateProfiles)

    Public Overrides ReadOnly Property sID As String
        Get
            Return "createdepartmentandupdateprofile"
        End Get
    End Property
End Class
