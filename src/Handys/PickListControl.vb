''' <summary>
''' Gestión de eventos de escritura numérica.
''' </summary>
''' <remarks></remarks>
Public Class PickListControl
    Inherits OrderContext

#Region "Declaraciones"

    Public ListNumber As Integer

    Public SelectedText As String
    Public AllowMulti As Boolean
    Public [ReadOnly] As Boolean

    ''' <summary>
    ''' Objeto métodos de PasarelasPC
    ''' </summary>
    ''' <remarks></remarks>
    Public SelectedItem As OrderDocument

    ''' <summary>
    ''' ItemCount is set on its own and is not computed from Items.
    ''' </summary>
    Public ItemCount As Integer

    ''' <summary>
    ''' Array con las teclas para Manejador
    ''' </summary>
    ''' <remarks></remarks>
    Public Items As OrderDocument()

    Private _isOpen As Boolean
    Private _isClosing As Boolean

    ''' <summary>
    ''' Para saber si excede el
    ''' Texto
    ''' </summary>
    ''' <remarks></remarks>
    Private _exceedsText As Boolean

    ''' <summary>
    ''' Representa la gestión de un evento de teclado presionado.
    ''' </summary>
    ''' <remarks></remarks>
    Public Event Touched As TouchHandler

    Public Event SelectionChanged As SelectionHandler
#End Region

#Region "Clases internas"

    ''' <summary>
    ''' The value parameter is Decimal, so amounts keep exact decimal digits.
    ''' </summary>
    Public Delegate Sub TouchHandler(ByVal p_enm_Caracter As TouchEvent.TouchZone, ByVal p_dbl_Valor As Decimal, ByVal p_enm_TipoRet As EldaTor.TOUCH_TYPES, ByVal p_int_PulsadasPGM As Integer)

    ''' <summary>
    ''' This is the only close handler here that also passes the list of selected order line
    ''' entries, besides the document, menu and close reason.
    ''' </summary>
    Public Delegate Sub SelectionHandler(ByVal p_obj_CerrandoDesdeBoton As OrderDocument, ByVal p_enm_Resultado As TouchEvent.MenuDefinition, ByVal p_arr_MnuSelecteds As List(Of OrderDocument.OrderLineEntry), ByVal p_enm_Cerrando As TouchEvent.TxCierreListBox)

#End Region

End Class
