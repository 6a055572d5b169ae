Imports BrabeRo.WebLink_Comandos_InOut

''' <summary>
''' Devuelve datos de la lista de pagos de una TPV
''' </summary>
Public Class GetPosTenderListCommand
    Inherits CapaUtil.BdpSocketCommand(Of wsInputGetPOSTenderList, wsOutputGetTenderList)

    Public Overrides ReadOnly Property sID As String
        Get
            ' Identifier is looked up in StringTable, so this key fixes the command id.
            Return StringTable.GetValue(Of String)(1847077484)
        End Get
    End Property
End Class
