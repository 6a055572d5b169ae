' Behaves as LoginCommand2 but answers under the id "planning.gettables" instead of the id it
' inherits.
Imports LantaZa
Imports LantaZa.WebLink_ComandosEncriptados_InOut

Public Class ClientSocketCommand
    Inherits LoginCommand2

    Public Overrides ReadOnly Property sID As String
        Get
            Return "planning.gettables"
        End Get
    End Property

End Class
