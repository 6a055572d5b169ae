' Declares the serializable view models for the restaurant menu and ordering screens, all built on
' the WebSocket WS_ViewModel base, some of them through AppViewModel. They link by reference:
' CartaViewModel holds an ArticulosPorDepartamentoViewModel and, like it, exposes a
' ComandaViewModel, while the menu and order models keep editors, a yes/no dialog and a
' FinalizandoSuComandaViewModel page as fields. User actions are exposed as WS_Command properties.
' Lists built from typed DsArticulosJalsavelnda rows are marked NonSerialized, so they stay out of
' the serialized state and are Nothing after deserialization.
Imports CapaDatos
Imports CapaDatosProcesos.WebSocketServer_API

Namespace ServidorJalsavelnda
<Serializable>
Public Class ArticulosPorDepartamentoViewModel
	Inherits AppViewModel


	''' <summary>
	''' Limit of 2 articles per department that the name ties to demo mode.
	''' </summary>
	Private Const MAX_ARTICULOS_X_DEPARTAMENTO_DEMO As Integer = 2

	''' <summary>
	''' Estableceremos enla cartr la propiedad apuntandoa este objeto
	''' </summary>
	Public ReadOnly ComandaViewModel As ComandaViewModel
	''' <summary>
	''' DataRow is not serializable, so this list is excluded to keep serialization from failing; it
	''' is Nothing on a restored copy.
	''' </summary>
	<NonSerialized>
	Private _listaArticulosDataRow As List(Of DsArticulosJalsavelnda.VistaJalsavelndaArticulosPerfilRow)

	Private _editorComentariosDeArticulo As EditorComentariosDeArticuloViewModel
	''' <summary>
	''' La propiedad editor de suplementos solo estará activa cuando se esté editando los suplementos disponibles para un artículo
	''' </summary>
	Private _editorSuplementosDeArticulo As EditorSuplementosDeArticuloViewModel
	Private _editorMenus As EditorMenuViewModel
	''' <summary>
	''' Solo tendremos una la propoiedad activa ya sea edicion menú, Editor de comentarios, o de suplementos
	''' </summary>
	Private _SelectorProporciones As SelectorProporcionDeArticuloViewModel

	Private _abrirCommandaCommand As WS_Command
	Private _cerrarCommand As WS_Command

	Private _siNoViewModel As SiNoViewModel
	''' <summary>
	''' Private auto-property behind NombreDepartamento; the public property adds no checks, so any
	''' string, Nothing included, passes through unchanged.
	''' </summary>
	Private Property _nombreDepartamento As String
	Public Property NombreDepartamento As String
		Get
			Return Me._nombreDepartamento
		End Get
		Set(value As String)
			Me._nombreDepartamento = value
		End Set
	End Property
	Public Property EtiquetaAlergenosClickCommand As WS_Command
	Public Property DetalleClickCommand As WS_Command
	Public Property AbrirComandaCommand As WS_Command
	Public Property CerrarComand As WS_Command

	Public Property AbrirSalirViewModelCommand As WS_Command

End Class
<Serializable>
Public Class CartaViewModel
	Inherits AppViewModel
	''' <summary>
	''' Limit of 3 departments that the name ties to demo mode.
	''' </summary>
	Private Const MAX_DEPARTAMENTOS_LECTURA_DEMO As Integer = 3

	''' <summary>
	''' Read-only auto-property, so the table number can be set only inside this class, such as in a
	''' constructor; it starts at 0.
	''' </summary>
	Public ReadOnly Property NumeroDeMesa As Integer

	Private _articulosPorDepartamentoViewModel As ArticulosPorDepartamentoViewModel
	''' <summary>
	''' Excluded for the same reason as the article rows: DataRow is not serializable, so this list
	''' is Nothing after a restore.
	''' </summary>
	<NonSerialized>
	Private departamentosDataRows As List(Of DsArticulosJalsavelnda.VistaJalsavelndaDepartamentosPerfilRow)

	Private _paginaFinalizando As FinalizandoSuComandaViewModel
	''' <summary>
	''' Read-only, so the order model can be set only inside this class;
	''' ArticulosPorDepartamentoViewModel exposes one the same way, as a ReadOnly field.
	''' </summary>
	Public ReadOnly Property ComandaViewModel As ComandaViewModel

	Private _abrirCommandaCommand As WS_Command
	Public Property FinalizarComandaCommand As WS_Command
	Private _cerrarCommandaCommand As WS_Command

	Private _siNoViewModel As SiNoViewModel
	Public Property AbrirComandaCommand As WS_Command
	Public Property CerrarComandaComand As WS_Command

	Public Property AbrirSalirViewModelCommand As WS_Command

End Class
<Serializable>
Public Class ComandaViewModel
	Inherits AppViewModel
	Private _editorLiniaComanda As EditorLiniaDeComandaViewModel

	Private _paginaFinalizando As FinalizandoSuComandaViewModel

	Private _siNoViewModel As SiNoViewModel
	Public Property FinalizarComandaCommand As WS_Command

	Private _cerrarCommandaCommand As WS_Command
	Public Property CerrarComandaComand As WS_Command

	Public Property AbrirSalirViewModelCommand As WS_Command
End Class



<Serializable>
Public Class AlergenosViewModel
	Inherits WS_ViewModel

	''' <summary>
	''' NO is 0, so a new instance reports Respuesta as NO until SI is stored.
	''' </summary>
	Public Enum EnumRespuestaSiNo
		NO = 0
		SI = 1
	End Enum

	Public Property Respuesta As EnumRespuestaSiNo

	Public Property ResponderCommand As WS_Command

	Private _cerrarCommand As WS_Command
	Public Property CerrarComand As WS_Command
End Class

<Serializable>
Public Class EditorMenuViewModel
	Inherits WS_ViewModel
	''' <summary>
	''' Unlike the row lists, this typed DataTable is not marked NonSerialized, so it goes with the
	''' serialized view model.
	''' </summary>
	Private mdtPlatosMenuParaComanda As DsArticulosJalsavelnda.VistaJalsavelndaPlatosMenuPerfilDataTable

	''' <summary>
	''' MenuGroup is not marked Serializable and holds a DataRow, so the list is excluded to keep
	''' serialization from throwing.
	''' </summary>
	<NonSerialized>
	Private mListaGrupos As List(Of MenuGroup)


	Public Property ConfirmarEdicionMenuCommand As WS_Command


	Public Property CancelarEdicionMenuCommand As WS_Command

	''' <summary>
	''' Outside code can only read this flag; it starts False.
	''' </summary>
	Public ReadOnly Property EdicionAceptada As Boolean

	Public Property NombreArticulo As String
	Public Property DescripcionAmpliada As String
	Public Property EtiquetaAlergenosClickCommand As WS_Command
	''' <summary>
	''' Clase para estructurar los datarorws
	''' </summary>
	Private Class MenuGroup
		''' <summary>
		''' Row of the menu group, paired below with the position and public id of the option picked
		''' for that group.
		''' </summary>
		Public Property GrupoDataRow As DsArticulosJalsavelnda.VistaJalsavelndaGruposDeMenuPerfilRow
		Public Property PosicionDelMenuSeleccionado As Integer
		Public Property IdPublicoMenuSeleccionado As String
	End Class

End Class

<Serializable>
Public Class DesgloseDeMenuArticuloLectura
	Inherits WS_ViewModel

#Region "mIembros"
	''' <summary>
	''' Not excluded from serialization, which is why MenuGroupEntry carries Serializable, unlike
	''' MenuGroup in EditorMenuViewModel.
	''' </summary>
	Private mListaGrupos As List(Of MenuGroupEntry)

#End Region

	Public Property NombreArticulo As String
	Public Property Imagen As String
	Public Property DescripcionAmpliada As String
	Public Property EtiquetaAlergenosClickCommand As WS_Command
	Public Property PrecioArticulo As Decimal
	Public Property SalirCommand As WS_Command

	''' <summary>
	''' Se trata de una clase auxiliar que seinjectará en el Json
	''' </summary>
	<Serializable>
	Private Class MenuGroupEntry
		Public Property NombreGrupo As String
		''' <summary>
		''' Text shown for the group named in NombreGrupo; both are plain strings, so an entry
		''' serializes without any data rows.
		''' </summary>
		Public Property Value As String

	End Class

End Class
<Serializable>
Public Class DesgloseDeArticuloLectura
	Inherits WS_ViewModel

#Region "mIembros"
	''' <summary>
	''' A class-level Dim is a Private field; it starts False.
	''' </summary>
	Dim esMenu As Boolean
#End Region

#Region "Propiedades"

	Public Property NombreArticulo As String
	Public Property Imagen As String
	Public Property DescripcionAmpliada As String
	Public Property EtiquetaAlergenosClickCommand As WS_Command
	Public Property PrecioArticulo As Decimal
	Public Property SalirCommand As WS_Command

#End Region

End Class
<Serializable>
Public Class SelectorProporcionDeArticuloViewModel
	Inherits CapaDatosProcesos.WebSocketServer_API.WS_ViewModel
	Private IdPublicoPrimeraProporcion As String


	Public Property CerrarSeleccionProporcionCommand As WS_Command

	''' <summary>
	''' Outside code can only read this flag; it starts False.
	''' </summary>
	Public ReadOnly Property ProporcionConfirmada As Boolean


	Public Property ConfirmarSeleccionProporcionCommand As WS_Command

End Class

<Serializable>
Public Class FinalizandoSuComandaViewModel
	Inherits CapaDatosProcesos.WebSocketServer_API.WS_ViewModel

	''' <summary>
	''' Plain pass-through to _comandaFinalizada, declared below; the field starts False, so a new
	''' page reports the order as not finalized.
	''' </summary>
	Public Property ComandaFinalizada As Boolean
		Get
			Return Me._comandaFinalizada
		End Get
		Set(value As Boolean)
			Me._comandaFinalizada = value
		End Set
	End Property
	Private _comandaFinalizada As Boolean

	Private _cerrarComand As WS_Command
	''' <summary>
	''' Read-only auto-property with its own hidden backing field, separate from _cerrarComand
	''' above.
	''' </summary>
	Public ReadOnly Property CerrarCommand As WS_Command

End Class


End Namespace
