' Serializable WS_ViewModel that keeps a reference to a following view model and exposes a
' call-waiter command and a command to open the exit view model.
Imports CapaDatosProcesos.WebSocketServer_API

Namespace ServidorJalsavelnda
<Serializable>
Public Class SeleccionIdiomaViewModel
	Inherits WS_ViewModel

	Private _siguienteViewModel As WS_ViewModel
	Private _llamarAlCamareroCommand As WS_Command
	''' <summary>
	''' No setter exists, so only code in this class can replace the command, through
	''' _llamarAlCamareroCommand.
	''' </summary>
	Public ReadOnly Property LlamarAlCamareroCommand As WS_Command
		Get
			Return _llamarAlCamareroCommand
		End Get
	End Property

	Public Property AbrirSalirViewModelCommand As WS_Command
End Class
End Namespace
