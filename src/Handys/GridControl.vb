Imports CapaUtil

''' <summary>
''' Gestión de eventos de información.
''' </summary>
''' <remarks></remarks>
Public Class GridControl
    Inherits OrderContext

#Region "Declaraciones"

    ''' <summary>
    ''' Tipo de mensaje
    ''' </summary>
    ''' <remarks></remarks>
    Private _pages As HermesShared.PageCollection

    Private _firstRow As Integer
    Private _firstColumn As Integer
    Private _rowCount As Integer
    Private _columnCount As Integer

#End Region

#Region "Clases internas"

    Public Event CellTouched As CellTouchHandler

    ''' <summary>
    ''' Reports a FunctionCode rather than a row or column, so handlers do not get the touched cell
    ''' position from this event.
    ''' </summary>
    Public Delegate Sub CellTouchHandler(ByVal p_enm_Resultado As HermesShared.FunctionCode, ByVal p_enm_TipoRet As EldaTor.TOUCH_TYPES, ByVal p_int_PulsadasPGM As Integer)

#End Region

End Class
