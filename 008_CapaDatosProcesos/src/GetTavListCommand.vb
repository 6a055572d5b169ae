Imports BrabeRo.wsi
Imports BrabeRo.WebLink_Comandos_InOut

''' <summary>
''' Answers getlist.tav; its types come from WebLink_Comandos_InOut.
''' </summary>
Public Class GetTavListCommand
    Inherits CapaUtil.RenverelSocketCommand(Of wsInputGetTAVList, wsOutputGetTAVList)

    Public Overrides ReadOnly Property sID As String
        Get
            Return "getlist.tav"
        End Get
    End Property
End Class
