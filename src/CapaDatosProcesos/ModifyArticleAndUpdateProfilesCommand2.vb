' Ties cxfeModifyArticleAndUpdateProfiles to the ModifyArticleAndUpdateProfiles input and output
' types; the identifier is its only override of RenverelSocketCommand.
Imports BrabeRo
Imports LantaZa
Imports CapaUtil

Public Class ModifyArticleAndUpdateProfilesCommand2
    Inherits RenverelSocketCommand(Of WebLink_Comandos_InOut.wsInputModifyArticleAndUpdateProfiles, WebLink_Comandos_InOut.wsOutputModifyArticleAndUpdateProfiles)

    Public Overrides ReadOnly Property CommandId As String
        Get
            Return "cxfeModifyArticleAndUpdateProfiles"
        End Get
    End Property
End Class
