''' <summary>
''' Takes an Ecopaynet GenerateIDResult as input and answers with the Ecopaynet end-transaction
''' reply under "xWebLink_EcopaynetGenerateID"; only the identifier is overridden.
''' </summary>
Public Class GenerateIdCommand
    Inherits CapaUtil.BdpSocketCommand(Of CapaDatosProcesos.EcopaynetPayBayLink.GenerateIDResult, BrabeRo.WebLink_Comandos_InOut.xwsOutputEcopaynetEndTransaction)

#Region "Interface implementation"
    Public Overrides ReadOnly Property sID As String
        Get
            Return "xWebLink_EcopaynetGenerateID"
        End Get
    End Property
#End Region

End Class
