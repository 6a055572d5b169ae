''' <summary>
''' Gestión de eventos de escritura numérica.
''' </summary>
''' <remarks></remarks>
Public Class TableControl
    Inherits OrderContext

#Region "Declaraciones"

    Public RowCount As Integer

    Public Title As String

    Public IsSortable As Boolean
    Public IsVisible As Boolean

    ''' <summary>
    ''' Objeto métodos de PasarelasPC
    ''' </summary>
    ''' <remarks></remarks>
    Public CurrentRow As OrderDocument

    ''' <summary>
    ''' ColumnCount and RowCount are independent fields, and neither is computed from Rows.
    ''' </summary>
    Public ColumnCount As Integer

    ''' <summary>
    ''' Array con las teclas para Manejador
    ''' </summary>
    ''' <remarks></remarks>
    Public Rows As OrderDocument()

    Private _isOpen As Boolean
    Private _isClosing As Boolean

    ''' <summary>
    ''' Representa la gestión de un evento de teclado presionado.
    ''' </summary>
    ''' <remarks></remarks>
    Public Event RowTouched As RowTouchHandler

    ''' <summary>
    ''' Representa la gestión de un evento generado al cerrar la selección.
    ''' </summary>
    ''' <remarks></remarks>
    Public Event Dismissed As DismissHandler

#End Region

#Region "Clases internas"

    Public Delegate Sub RowTouchHandler(ByVal p_enm_Caracter As TouchEvent.TouchZone, ByVal p_dbl_Valor As Decimal, ByVal p_enm_TipoRet As EldaTor.TOUCH_TYPES, ByVal p_int_PulsadasPGM As Integer)

    ''' <summary>
    ''' Same shape as EditControl.CommitHandler. The TxCierreListBox value tells how the selection
    ''' was closed.
    ''' </summary>
    Public Delegate Sub DismissHandler(ByVal p_obj_CerrandoDesdeBoton As OrderDocument, ByVal p_enm_Resultado As TouchEvent.MenuDefinition, ByVal p_enm_Cerrando As TouchEvent.TxCierreListBox)

#End Region

End Class
