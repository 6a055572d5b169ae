' Serializable WS_ViewModel that holds a decimal unit count, which only this class can change,
' along with commands to modify units, delete the line, close and enter a free comment.
Imports CapaDatos
Imports CapaDatosProcesos
Imports CapaDatosProcesos.CDP_DocumentosCabeceras
Imports CapaDatosProcesos.WebSocketServer_API

Namespace ServidorJalsavelnda
<Serializable>
Public Class EditorLiniaDeComandaEnArticulosPorDepartamento
	Inherits WS_ViewModel

	Private _unidadesLiniaComanda As Decimal
	''' <summary>
	''' The private setter makes this read-only from outside, so callers change units only through
	''' code inside this class.
	''' </summary>
	Public Property UnidadesLiniaComanda As Decimal
		Get
			Return _unidadesLiniaComanda
		End Get
		Private Set(value As Decimal)
			_unidadesLiniaComanda = value
		End Set
	End Property

	Public Property ModificarUnidadesCommand As WS_Command
	Public Property EliminarLiniaDeComandaCommand As WS_Command

	Public Property Cerrar As WS_Command

	Private mEditorEntradaTexto As EntradaTextoViewModel

	Public Property ComentarioLibreCommand As WS_Command

End Class
End Namespace
