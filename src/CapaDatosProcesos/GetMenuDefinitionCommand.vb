' Ties the identifier cxfeGetMenuDefinition to the GetMenuDefinition input and output types; all
' other behavior is inherited from the base.
Imports BrabeRo
Imports LantaZa
Imports CapaUtil

Public Class GetMenuDefinitionCommand
    Inherits RenverelSocketCommand(Of WebLink_Comandos_InOut.xwsInputGetMenuDefinition, WebLink_Comandos_InOut.xwsOutputGetMenuDefinition)

    Public Overrides ReadOnly Property CommandId As String
        Get
            Return "cxfeGetMenuDefinition"
        End Get
    End Property
End Class
