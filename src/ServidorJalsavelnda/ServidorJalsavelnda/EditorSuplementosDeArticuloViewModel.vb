' Serializable WS_ViewModel for supplements that holds a close command, an article name,
' supplement rows, a public confirmation flag and commands for confirming and for the allergen
' label click.
Imports CapaDatos
Imports CapaDatosProcesos
Imports CapaDatosProcesos.CDP_DocumentosCabeceras
Imports CapaDatosProcesos.WebSocketServer_API

Namespace ServidorJalsavelnda
<Serializable>
Public Class EditorSuplementosDeArticuloViewModel
	Inherits WS_ViewModel

	Private _cerrarCommand As WS_Command
	Public Property CerrarComand As WS_Command
		Get
			Return _cerrarCommand
		End Get
		Set(value As WS_Command)
			_cerrarCommand = value
		End Set
	End Property

	Private _nombreArticulo As String
	Public Property NombreArticulo As String
		Get
			Return _nombreArticulo
		End Get
		Set(value As String)
			_nombreArticulo = value
		End Set
	End Property
	''' <summary>
	''' NonSerialized keeps the supplement rows out of binary serialization, so after
	''' deserialization this array is Nothing.
	''' </summary>
	<NonSerialized>
	Private _filasSuplementos() As DsArticulosJalsavelnda.VistaJalsavelndaSuplementosRow
	''' <summary>
	''' This is a public field, not a property, unlike the command members around it.
	''' </summary>
	Public SuplementosConfirmados As Boolean
	Public Property ConfirmarSuplementosCommand As WS_Command
	'COMANDO PARA LA ETIQUETA DE ALERGENOS
	Public Property EtiquetaAlergenosClickCommand As WS_Command

End Class
End Namespace
