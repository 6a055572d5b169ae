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

End Class
