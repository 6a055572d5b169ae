Imports LantaZa
Imports LantaZa.WebLink_ComandosEncriptados_InOut

''' <summary>
''' Answers get.relationaldesc, next to get.relationalinfo in the same group.
''' </summary>
Public Class GetDescriptionOfRelationalFieldCommand
    Inherits CapaUtil.RenverelSocketCommand(Of wsInputGetDescriptionOfRelationalField, wsOutputGetDescriptionOfRelationalField)

    Public Overrides ReadOnly Property sID As String
        Get
            Return "get.relationaldesc"
        End Get
    End Property

End Class
