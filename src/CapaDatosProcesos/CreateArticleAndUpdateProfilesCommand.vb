' Answers the id "createarticleandupdateprofile" by pairing the
' wsInputCreateArticleAndUpdateProfiles and wsOutputCreateArticleAndUpdateProfiles types on the
' RenverelSocketCommand base.
Imports BrabeRo.WebLink_Comandos_InOut

Public Class CreateArticleAndUpdateProfilesCommand
    Inherits CapaUtil.RenverelSocketCommand(Of wsInputCreateArticleAndUpdateProfiles, wsOutputCreateArticleAndUpdateProfiles)

    Public Overrides ReadOnly Property sID As String
        Get
            Return "createarticleandupdateprofile"
        End Get
    End Property

End Class
