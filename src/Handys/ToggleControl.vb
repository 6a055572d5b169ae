Imports CapaUtil

''' <summary>
''' Gestión de eventos de toolbar
''' </summary>
''' <remarks></remarks>
Public Class ToggleControl
    Inherits OrderContext

#Region "Declaraciones"

    Private _toolbarId As Integer
    Private _buttonCount As Integer

    ''' <summary>
    ''' "Mensaje" de log y handy
    ''' </summary>
    ''' <remarks></remarks>
    Private _message As String

#End Region

#Region "Clases internas"

    ''' <summary>
    ''' Representa la gestión de los eventos del handy.
    ''' </summary>
    ''' <remarks></remarks>
    Public Event Pressed As PressHandler
    ''' <summary>
    ''' Representa la gestión de los eventos del handy.
    ''' </summary>
    ''' <remarks></remarks>
    Public Event Released As ReleaseHandler

    ''' <summary>
    ''' Press and release take identical parameters but have distinct delegate types. Each event is
    ''' therefore wired and raised separately.
    ''' </summary>
    Public Delegate Sub PressHandler(ByVal p_enm_TipoRet As EldaTor.TOUCH_TYPES, ByVal p_int_PulsadasPGM As Integer)

    Public Delegate Sub ReleaseHandler(ByVal p_enm_TipoRet As EldaTor.TOUCH_TYPES, ByVal p_int_PulsadasPGM As Integer)
#End Region

End Class
