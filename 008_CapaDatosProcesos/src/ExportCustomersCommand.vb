Imports BrabeRo.WebLink_Comandos_InOut

''' <summary>
''' Devuelve los clientes de Bdp dentro de un rango de códigos
''' </summary>
Public Class ExportCustomersCommand
    Inherits CapaUtil.BdpSocketCommand(Of wsInputExportCustomers, wsOutputExportCustomers)

    ''' <summary>
    ''' The command id comes from StringTable by key. Changing the key changes the id.
    ''' </summary>
    Public Overrides ReadOnly Property sID As String
        Get
            Return StringTable.GetValue(Of String)(1499325414)
        End Get
    End Property
End Class
