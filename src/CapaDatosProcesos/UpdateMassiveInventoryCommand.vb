''' <summary>
''' Declares the command identifier WebLink_updateMassiveInventory for the massive inventory update
''' input and output types, and nothing more.
''' </summary>
Public Class UpdateMassiveInventoryCommand
    Inherits CapaUtil.BdpSocketCommand(Of BrabeRo.WebLink_Comandos_InOut.wsInputUpdateMassiveInventory, BrabeRo.WebLink_Comandos_InOut.wsOutputUpdateMassiveInventory)


    Public Overrides ReadOnly Property sID As String
        Get
            Return BrabeRo.BdpSockets_Enumerados.Comando.WebLink_updateMassiveInventory
        End Get
    End Property


End Class
