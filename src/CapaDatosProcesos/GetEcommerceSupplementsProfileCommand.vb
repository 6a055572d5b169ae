' Ties the identifier cxfeGetEcommerceSupplementsProfile to the GetEcommerceSupplementsProfile
' input and output types; all other behavior is inherited from RenverelSocketCommand.
Imports BrabeRo
Imports LantaZa
Imports CapaUtil

Public Class GetEcommerceSupplementsProfileCommand
    Inherits RenverelSocketCommand(Of WebLink_Comandos_InOut.xwsInputGetEcommerceSupplementsProfile, WebLink_Comandos_InOut.xwsOutputGetEcommerceSupplementsProfile)

    Public Overrides ReadOnly Property CommandId As String
        Get
            Return "cxfeGetEcommerceSupplementsProfile"
        End Get
    End Property
End Class
