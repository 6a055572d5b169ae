' Tells whether an article is flagged for the web by reading it by code and returning its
' Articulo_Web value.
Imports BrabeRo.WebLink_Comandos_InOut
Imports CapaUtil

Public Class IsItemWebCommand
	Inherits CapaUtil.BdpSocketCommand(Of wsInputIsItemWeb, wsOutputIsItemWeb)

	Public Overrides ReadOnly Property sID As String
		Get
			Return System.Reflection.MethodInfo.GetCurrentMethod.DeclaringType.Name
		End Get
	End Property

	''' <summary>
	''' Whether the article is sold on the web (Articulo_Web); an unknown code answers only the error.
	''' </summary>
	Public Overrides Sub EjecutarProceso(pInputParam As wsInputIsItemWeb, pOutputParam As wsOutputIsItemWeb, pSession As IBdpSocketSessionInfo)
		Dim Art As New ArticuloMantenimiento(False, False, False, False, False, False, False, False, False, False, False) With {.MostrarMensajesError = False}
		' An unknown code sets only the formatted error. ErrorMessage, not Web, is what tells a
		' missing article apart from one that is not on the web.
		If Not Art.Leer(pInputParam.Article) Then
			pOutputParam.ErrorMessage = String.Format(Traducs.Traducs.Traduc(16263), pInputParam.Article)
			Exit Sub
		End If
		pOutputParam.Web = Art.Article.Articulo_Web
	End Sub

	Public Overrides Function CrearObjetoSalida(sError As String) As wsOutputIsItemWeb
		Return New wsOutputIsItemWeb With {.ErrorMessage = sError}
	End Function

	Public Overrides Sub onDispose()
	End Sub

End Class
