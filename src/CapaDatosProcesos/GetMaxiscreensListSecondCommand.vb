Imports BrabeRo.WebLink_Comandos_InOut

''' <summary>
''' Returns the same sID as GetMaxiscreensListCommand, with identical input and output types.
''' </summary>
Public Class GetMaxiscreensListSecondCommand
    Inherits CapaUtil.RenverelSocketCommand(Of wsInputGetMaxiscreensList, wsOutputGetMaxiscreensList)

    Public Overrides ReadOnly Property sID As String
        Get
            Return "maxscreenlist.get"
        End Get
    End Property

End Class
