''' <summary>
''' Answers whether one article is inventoriable. The article is read through ArticuloMantenimiento
''' with every constructor flag off, and its Es_Inventariable value is copied into the answer. An
''' unknown code stops after setting the error, leaving Inventariable as the output object was
''' created.
''' </summary>
Public Class IsItemInventoriableCommand
    Inherits CapaUtil.BdpSocketCommand(Of BrabeRo.WebLink_Comandos_InOut.wsInputIsItemInventariable, BrabeRo.WebLink_Comandos_InOut.wsOutputIsItemInventariable)

    Public Overrides ReadOnly Property sID As String
        Get
            Return BrabeRo.BdpSockets_Enumerados.Comando.WebLink_isItemInventariable
        End Get
    End Property

    ''' <summary>
    ''' Whether the article keeps stock (Es_Inventariable); an unknown code answers only the error.
    ''' </summary>
    Public Overrides Sub EjecutarProceso(pInputParam As BrabeRo.WebLink_Comandos_InOut.wsInputIsItemInventariable, pOutputParam As BrabeRo.WebLink_Comandos_InOut.wsOutputIsItemInventariable, pSession As CapaUtil.IBdpSocketSessionInfo)
        ' Every constructor flag is False; after Leer only Art.Article is read.
        Dim Art As New ArticuloMantenimiento(False, False, False, False, False, False, False, False, False, False, False) With {.MostrarMensajesError = False}
        If Not Art.Leer(pInputParam.Article) Then
            pOutputParam.ErrorMessage = String.Format(Traducs.Traducs.Traduc(16263), pInputParam.Article)
            Exit Sub
        End If
        pOutputParam.Inventariable = Art.Article.Es_Inventariable
    End Sub

    Public Overrides Function CrearObjetoSalida(sError As String) As BrabeRo.WebLink_Comandos_InOut.wsOutputIsItemInventariable
        Return New BrabeRo.WebLink_Comandos_InOut.wsOutputIsItemInventariable With {.ErrorMessage = sError}
    End Function

    Public Overrides Sub onDispose()
    End Sub

End Class
