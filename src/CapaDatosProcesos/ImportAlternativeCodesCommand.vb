''' <summary>
''' Hands the incoming alternative codes to ArticleSynchronizer.ImportAlternativeCodes and lets the
''' result it returns write itself into the reply.
''' </summary>
Public Class ImportAlternativeCodesCommand
    Inherits CapaUtil.BdpSocketCommand(Of BrabeRo.WebLink_Comandos_InOut.xwsInputImportAlternativeCodes, BrabeRo.WebLink_Comandos_InOut.xwsOutputImportAlternativeCodes)
#Region "Interface implementation"
    Public Overrides ReadOnly Property sID As String
        Get
            Return "WebLink_ImportAlternativeCodes"
        End Get
    End Property

    ''' <summary>
    ''' Adds the alternative codes to their articles; the report tells the rows refused, a failed
    ''' database step answers its error.
    ''' </summary>
    Public Overrides Sub EjecutarProceso(pInputParam As BrabeRo.WebLink_Comandos_InOut.xwsInputImportAlternativeCodes, pOutputParam As BrabeRo.WebLink_Comandos_InOut.xwsOutputImportAlternativeCodes, pSession As CapaUtil.IBdpSocketSessionInfo)
        ' FillDocuments on the import result fills pOutputParam; the command itself neither checks
        ' nor alters the outcome.
        Call New ArticleSynchronizer().ImportAlternativeCodes(pInputParam.AlternativeCodes).FillDocuments(pOutputParam)
    End Sub

    ''' <summary>
    ''' Error reply carrying only ErrorMessage.
    ''' </summary>
    Public Overrides Function CrearObjetoSalida(sError As String) As BrabeRo.WebLink_Comandos_InOut.xwsOutputImportAlternativeCodes
        Return New BrabeRo.WebLink_Comandos_InOut.xwsOutputImportAlternativeCodes With {.ErrorMessage = sError}
    End Function

    ''' <summary>
    ''' Nothing is held, so there is nothing to release.
    ''' </summary>
    Public Overrides Sub onDispose()
    End Sub
#End Region
End Class
