''' <summary>
''' Binds the Ecopaynet end-transaction request and reply types to
''' "xWebLink_EcopaynetEndTransaction"; it overrides only the identifier, so processing is the base
''' class's.
''' </summary>
Public Class EcopaynetEndTransactionCommand
    Inherits CapaUtil.BdpSocketCommand(Of BrabeRo.WebLink_Comandos_InOut.xwsInputEcopaynetEndTransaction, BrabeRo.WebLink_Comandos_InOut.xwsOutputEcopaynetEndTransaction)
#Region "Interface implementation"
    Public Overrides ReadOnly Property sID As String
        Get
            Return "xWebLink_EcopaynetEndTransaction"
        End Get
    End Property
#End Region
End Class
