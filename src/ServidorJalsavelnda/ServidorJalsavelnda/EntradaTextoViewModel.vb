' Serializable WS_ViewModel for a text entry, holding a private title, the entered text, accept
' and cancel commands and a read-only confirmation flag.
Imports CapaDatos
Imports CapaDatosProcesos
Imports CapaDatosProcesos.CDP_DocumentosCabeceras
Imports CapaDatosProcesos.WebSocketServer_API
Imports Newtonsoft.Json

Namespace ServidorJalsavelnda
<Serializable>
Public Class EntradaTextoViewModel
	Inherits WS_ViewModel

	Private Property mTitulo As String

	''' <summary>
	''' JsonIgnore keeps the entered text out of Newtonsoft.Json output.
	''' </summary>
	<JsonIgnore>
	Public Property TextoEntrado As String


	Public Property AceptarCommand As WS_Command
	''' <summary>
	''' As a read-only auto-property, it can be assigned only in a constructor or through its
	''' backing field _TextoConfirmado.
	''' </summary>
	Public ReadOnly Property TextoConfirmado As Boolean

	Public Property CancelarCommand As WS_Command


End Class
End Namespace
