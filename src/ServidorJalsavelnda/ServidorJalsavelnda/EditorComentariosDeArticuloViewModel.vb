' Serializable WS_ViewModel that holds command properties for a free comment, for confirmation and
' for closing, plus the article name, the current free-comment text and a public confirmation
' flag.
Imports CapaDatos
Imports CapaDatosProcesos
Imports CapaDatosProcesos.CDP_DocumentosCabeceras
Imports CapaDatosProcesos.WebSocketServer_API
Imports Newtonsoft.Json

Namespace ServidorJalsavelnda
<Serializable>
Public Class EditorComentariosDeArticuloViewModel
	Inherits WS_ViewModel


    ''' <summary>
    ''' NonSerialized leaves these typed-dataset rows out of binary serialization, so a deserialized
    ''' copy holds Nothing here.
    ''' </summary>
    <NonSerialized>
    Private _filasGruposComentario() As DsArticulosJalsavelnda.VistaJalsavelndaGruposComentarioRow
    Public Property ComentarioLibreCommand As WS_Command

    ''' <summary>
    ''' JsonProperty makes Newtonsoft.Json include this text even under opt-in member serialization.
    ''' </summary>
    <JsonProperty>
    Public Property ComentarioLibreActual As String
	Private mEditorEntradaTexto As EntradaTextoViewModel


	Public Property CerrarComand As WS_Command
	Public Property NombreArticulo As String

	Public ComentariosConfirmados As Boolean
	Public Property ConfirmarComentariosCommand As WS_Command


End Class
End Namespace
