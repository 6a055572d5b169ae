' A menu definition result: a status from 0 to 4, a menu id and a MenuResponse, read through
' IResultSet and answering xwsOutputGetMenuDefinition requests. All three fields are ReadOnly,
' fixed at construction.
Imports BrabeRo.WebLink_Comandos_InOut

Partial Public Class MenuDefinition
    Implements IResultSet(Of MenuDefinition.MenuDefinitionKind, MenuResponse), IRequestHandler(Of xwsOutputGetMenuDefinition)

    Private ReadOnly _kind As MenuDefinitionKind
    Private ReadOnly _menuId As String
    Private ReadOnly _response As MenuResponse

    Public Enum MenuDefinitionKind As Integer
        MenuDefinitionKindZero = 0
        MenuDefinitionKindOne = 1
        MenuDefinitionKindTwo = 2
        MenuDefinitionKindThree = 3
        MenuDefinitionKindFour = 4
    End Enum
End Class
