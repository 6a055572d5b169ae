' Answers the id "get.relationalinfo" by tying the wsInputGetRelationalInfo and
' wsOutputGetRelationalInfo types to the RenverelSocketCommand base.
Imports LantaZa
Imports LantaZa.WebLink_ComandosEncriptados_InOut

Public Class GetRelationalInfoCommand
    Inherits CapaUtil.RenverelSocketCommand(Of wsInputGetRelationalInfo, wsOutputGetRelationalInfo)

    Public Overrides ReadOnly Property sID As String
        Get
            Return "get.relationalinfo"
        End Get
    End Property

End Class
