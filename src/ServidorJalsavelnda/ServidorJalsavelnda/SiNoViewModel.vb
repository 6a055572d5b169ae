' Serializable WS_ViewModel for a yes/no question that holds the question text, the chosen answer
' and commands to answer and to close.
Imports CapaDatosProcesos.WebSocketServer_API

Namespace ServidorJalsavelnda
<Serializable>
Public Class SiNoViewModel
	Inherits WS_ViewModel

	''' <summary>
	''' Because NO is 0, an unset Respuesta reads as NO: a new instance answers NO until it is
	''' assigned SI.
	''' </summary>
	Public Enum EnumRespuestaSiNo
		NO = 0
		SI = 1
	End Enum


	Private _textoDeLaPregunta As String
	Public Property TextoDeLaPregunta As String
		Get
			Return _textoDeLaPregunta
		End Get
		Set(value As String)
			_textoDeLaPregunta = value
		End Set
	End Property

	Public Property Respuesta As EnumRespuestaSiNo

	Public Property ResponderCommand As WS_Command

	Private _cerrarCommand As WS_Command
	Public Property CerrarComand As WS_Command
		Get
			Return _cerrarCommand
		End Get
		Set(value As WS_Command)
			_cerrarCommand = value
		End Set
	End Property

End Class
End Namespace
