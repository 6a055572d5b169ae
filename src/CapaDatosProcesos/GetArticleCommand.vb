Imports BrabeRo.WebLink_Comandos_InOut
Imports CapaUtil

Public Class GetArticleCommand
	Inherits CapaUtil.BdpSocketCommand(Of wsInputGetArticle, wsOutputGetArticle)

	''' <summary>
	''' Command ID is the class name "GetArticleCommand".
	''' </summary>
	Public Overrides ReadOnly Property sID As String
		Get
			Return System.Reflection.MethodInfo.GetCurrentMethod.DeclaringType.Name
		End Get
	End Property

	''' <summary>
	''' Reads the article ArtCode and hands it back as the web link carries an article; an unknown
	''' code answers only the error.
	''' </summary>
	Public Overrides Sub EjecutarProceso(pInputParam As wsInputGetArticle, pOutputParam As wsOutputGetArticle, pSession As IBdpSocketSessionInfo)
		Dim Art As New ArticuloMantenimiento(False, False, False, False, False, False, False, False, False, False, False) With {.MostrarMensajesError = False}
		If Not Art.Leer(pInputParam.ArtCode) Then
			pOutputParam.ErrorMessage = String.Format(Traducs.Traducs.Traduc(16263), pInputParam.ArtCode)
			Exit Sub
		End If
		Dim Mapeador As New ArticleOrderMapper
		Mapeador.MapArticleToExport(Art.Article, pOutputParam.ArticleData)
	End Sub

	Public Overrides Function CrearObjetoSalida(sError As String) As wsOutputGetArticle
		Return New wsOutputGetArticle With {.ErrorMessage = sError}
	End Function

	Public Overrides Sub onDispose()
	End Sub

End Class
