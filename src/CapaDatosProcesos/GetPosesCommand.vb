' Ties the identifier cxfeGetPointsOfSale to the GetPOSes input and output types; all other
' behavior is inherited.
Imports BrabeRo
Imports LantaZa
Imports CapaUtil

Public Class GetPosesCommand
    Inherits RenverelSocketCommand(Of WebLink_Comandos_InOut.xwsInputGetPOSes, WebLink_Comandos_InOut.xwsOutputGetPOSes)

    Public Overrides ReadOnly Property CommandId As String
        Get
            Return "cxfeGetPointsOfSale"
        End Get
    End Property
End Class
