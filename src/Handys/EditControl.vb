''' <summary>
''' Gestión de eventos de escritura alfanumérica.
''' </summary>
''' <remarks></remarks>
Public Class EditControl
    Inherits OrderContext

#Region "Declaraciones"

    Public MaxLength As Integer

    Public Text As String
    Public Mask As String
    Public IsNumeric As Boolean
    Public IsPassword As Boolean

    ''' <summary>
    ''' Objeto métodos de PasarelasPC
    ''' </summary>
    ''' <remarks></remarks>
    Public SelectedOption As OrderDocument

    ''' <summary>
    ''' OptionCount is set on its own and is not computed from Options.
    ''' </summary>
    Public OptionCount As Integer

    ''' <summary>
    ''' Array con las teclas para Manejador
    ''' </summary>
    ''' <remarks></remarks>
    Public Options As OrderDocument()

    Private _isOpen As Boolean
    Private _isClosing As Boolean

    ''' <summary>
    ''' Representa la gestión de un evento de teclado presionado.
    ''' </summary>
    ''' <remarks></remarks>
    Public Event FieldTouched As FieldTouchHandler

    Public Event Committed As CommitHandler
#End Region

#Region "Clases internas"

    Public Delegate Sub FieldTouchHandler(ByVal p_enm_Caracter As TouchEvent.TouchZone, ByVal p_dbl_Valor As Decimal, ByVal p_enm_TipoRet As EldaTor.TOUCH_TYPES, ByVal p_int_PulsadasPGM As Integer)

    ''' <summary>
    ''' Same parameters as PickListControl.SelectionHandler without the selection list. A commit
    ''' carries one document, one menu and the close reason.
    ''' </summary>
    Public Delegate Sub CommitHandler(ByVal p_obj_CerrandoDesdeBoton As OrderDocument, ByVal p_enm_Resultado As TouchEvent.MenuDefinition, ByVal p_enm_Cerrando As TouchEvent.TxCierreListBox)

#End Region

End Class
