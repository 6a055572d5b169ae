' Registers the comments-profiles command with its input and output types; like the other
' commands, it reads its identifier from the string table.
Imports BrabeRo.WebLink_Comandos_InOut

''' <summary>
''' Devuelve los perfiles de comentarios
''' </summary>
Public Class GetCommentsProfilesCommand
    Inherits CapaUtil.BdpSocketCommand(Of wsInputGetCommentsProfiles, wsOutputGetCommentsProfiles)

    Public Overrides ReadOnly Property sID As String
        Get
            Return StringTable.GetValue(Of String)(1921635914)
        End Get
    End Property
End Class
