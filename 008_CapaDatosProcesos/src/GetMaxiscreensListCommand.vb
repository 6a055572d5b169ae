Imports BrabeRo.WebLink_Comandos_InOut

''' <summary>
''' Returns the same sID as GetMaxiscreensListSecondCommand, with identical input and output types.
''' </summary>
Public Class GetMaxiscreensListCommand
    Inherits CapaUtil.RenverelSocketCommand(Of wsInputGetMaxiscreensList, wsOutputGetMaxiscreensList)

    Public Overrides ReadOnly Property sID As String
        Get
            Return "maxscreenlist.get"
        End Get
    End Property

End Class
