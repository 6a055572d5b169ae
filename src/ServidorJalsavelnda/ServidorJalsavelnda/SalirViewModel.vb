' Serializable WS_ViewModel that owns a nested SiNoViewModel, a message text and a flag for
' prompting on a new language choice, and exposes language-selection and close commands.
Imports System.Net.WebSockets
Imports CapaDatosProcesos
Imports CapaDatosProcesos.CDP_DocumentosCabeceras
Imports CapaDatosProcesos.WebSocketServer_API
Imports Newtonsoft.Json

Namespace ServidorJalsavelnda
<Serializable>
Public Class SalirViewModel
	Inherits WS_ViewModel

	''' <summary>
	''' Initialized with New at construction, so it holds a SiNoViewModel from the start instead of
	''' Nothing.
	''' </summary>
	Private _siNoViewModel As New SiNoViewModel
	Private _mensajePantallaSiNo As String
	Private _preguntarAlSeleccionarNuevoIdioma As Boolean
	Public Property SeleccionarIdiomaCommand As WS_Command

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
