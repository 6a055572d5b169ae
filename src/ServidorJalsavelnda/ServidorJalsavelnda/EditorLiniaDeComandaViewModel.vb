' Serializable WS_ViewModel with a decimal unit count that only this class can set, plus commands
' to modify units, delete the line and close.
Imports CapaDatosProcesos
Imports CapaDatosProcesos.CDP_DocumentosCabeceras
Imports CapaDatosProcesos.WebSocketServer_API

Namespace ServidorJalsavelnda
<Serializable>
Public Class EditorLiniaDeComandaViewModel
	Inherits WS_ViewModel

	Private _unidadesLiniaComanda As Decimal
	''' <summary>
	''' Outside code can read the units but not assign them, because the setter is private.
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
	''' <summary>
	''' Dim at class level declares a private field; it backs the Cerrar property below.
	''' </summary>
	Dim _cerrar As WS_Command
	Public Property Cerrar As WS_Command
		Get
			Return _cerrar
		End Get
		Set(value As WS_Command)
			_cerrar = value
		End Set
	End Property

End Class
End Namespace
