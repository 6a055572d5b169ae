Imports System.Data.SqlClient
Imports LantaZa
Imports LantaZa.WebLink_ComandosEncriptados_InOut
Imports CapaUtil

''' <summary>
''' Answers requests identified as plannglist.get.
''' </summary>
Public Class GetListCommand
    Inherits RenverelSocketCommand(Of wsInputGetList, wsOutputGetList)

    Public Overrides ReadOnly Property sID As String
        Get
            ' This string is the request type the command answers.
            Return "plannglist.get"
        End Get
    End Property

End Class
