' Declares the serializable base view model for this server's pages; it extends WS_ViewModel and
' adds a read-only command that returns its private field.
Namespace ServidorJalsavelnda
<Serializable>
Public Class AppViewModel
	Inherits CapaDatosProcesos.WebSocketServer_API.WS_ViewModel

	Private _llamarAlCamareroCommand As CapaDatosProcesos.WebSocketServer_API.WS_Command
	Public ReadOnly Property LlamarAlCamareroCommand As CapaDatosProcesos.WebSocketServer_API.WS_Command
		Get
			Return Me._llamarAlCamareroCommand
		End Get
	End Property

End Class
End Namespace
