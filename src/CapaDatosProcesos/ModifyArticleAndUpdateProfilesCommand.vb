' Answers the id "modifyarticleandupdateprofiles" by pairing the
' wsInputModifyArticleAndUpdateProfiles and wsOutputModifyArticleAndUpdateProfiles types on the
' RenverelSocketCommand base.
Imports BrabeRo.WebLink_Comandos_InOut

Public Class ModifyArticleAndUpdateProfilesCommand
    Inherits CapaUtil.RenverelSocketCommand(Of wsInputModifyArticleAndUpdateProfiles, wsOutputModifyArticleAndUpdateProfiles)

    Public Overrides ReadOnly Property sID As String
        Get
            Return "modifyarticleandupdateprofiles"
        End Get
    End Property

End Class
