Imports System.Collections.Generic
Imports System.Windows.Forms
Imports CapaUtil

''' <summary>
''' Clase que representa un manejador de funcionamiento del Handy.
''' </summary>
''' <remarks></remarks>
Public Class Screen

#Region "Declaraciones"

    ''' <summary>
    ''' Evento que se sucede al iniciar el Handy.
    ''' Elimina eventos anteriores que pudieran existir 
    ''' </summary>
    ''' <remarks></remarks>
    Public Event Loaded As LoadedHandler

    ''' <summary>
    ''' Evento que se produce al presionar la tecla CLEAR.
    ''' </summary>
    ''' <remarks></remarks>
    Public Event Refreshed As RefreshedHandler

    ''' <summary>
    ''' Evento que se produce al presionar la tecla ESC.
    ''' </summary>
    ''' <remarks></remarks>
    Public Event Cancelled As CancelledHandler

    ''' <summary>
    ''' Accepted, Closing and the other screen events except KeyPressed carry no arguments.
    ''' </summary>
    Public Event Accepted As AcceptedHandler

    Public Event Closing As ClosingHandler

    ''' <summary>
    ''' The function key arrives as a Byte, so key codes are limited to 0 to 255.
    ''' </summary>
    Public Event KeyPressed As KeyHandler

    ''' <summary>
    ''' Representa la pasarela del handy al que pertenece.
    ''' </summary>
    ''' <remarks></remarks>
    Private _session As TerminalSession

    ''' <summary>
    ''' Identifica el manejador que ha lanzado el actual (si existe)
    ''' </summary>
    ''' <remarks></remarks>
    Private _parentScreen As Screen

    ''' <summary>
    ''' Identifica el manejador a lanzar cuando se presione el ASPA (si existe)
    ''' </summary>
    ''' <remarks></remarks>
    Private _closeScreen As Screen

    ''' <summary>
    ''' Representa si el texto que visualiza el handy dispone de caracteres especiales.
    ''' </summary>
    ''' <remarks></remarks>
    Private _hasSpecialChars As Boolean

    ''' <summary>
    ''' Representa el valor de la variable global que utiliza.
    ''' </summary>
    ''' <remarks></remarks>
    Private _globalValue As String

    ''' <summary>
    ''' Representa si el método RurnManejatCmn está en ejecución
    ''' </summary>
    ''' <remarks></remarks>
    Private _isRunning As Boolean

    ''' <summary>
    ''' Tx bloqueo SYNCHRO MESSAGE indicando que se espera una respuesta a un mensaje enviado.
    ''' </summary>
    ''' <remarks></remarks>
    Private _syncLayout As LayoutInfo

    ''' <summary>
    ''' Representa las claves únicas
    ''' </summary>
    ''' <remarks></remarks>
    Private _config As PrinterConfig

    ''' <summary>
    ''' Flag para tratamiento de error de texcos en las claves de Comandas
    ''' </summary>
    ''' <remarks></remarks>
    Private _keyTextError As Boolean

    ''' <summary>
    ''' Número de gestores recogidos por el manejador.
    ''' </summary>
    ''' <remarks></remarks>
    Private _controlCount As Integer

    ''' <summary>
    ''' Gestores del manejador.
    ''' </summary>
    ''' <remarks></remarks>
    Private _controls() As OrderContext

    ''' <summary>
    ''' Cola de eventos pendientes de ejecutar.
    ''' </summary>
    ''' <remarks></remarks>
    Private _pendingEvents As Queue(Of TouchEvent)

    ''' <summary>
    ''' Representa si hay una selección en proceso.
    ''' </summary>
    ''' <remarks></remarks>
    Private _isSelecting As Boolean

    ''' <summary>
    ''' Representa el último resultado de un gestor de selección.
    ''' </summary>
    ''' <remarks></remarks>
    Private _lastResult As TouchEvent.ScreenMode

    ''' <summary>
    ''' Representa un valor indicando que hay pendiente un resultado aún por devolver.
    ''' </summary>
    ''' <remarks></remarks>
    Private _hasPendingResult As Boolean

    ''' <summary>
    ''' Representa si el texto introducido en el Handy, utiliza caracteres especiales de la clase TxSpecialCharset.
    ''' </summary>
    ''' <remarks></remarks>
    Private _zone As TouchEvent.TouchZone

    ''' <summary>
    ''' Representa el valor introducido en un manejador de tipo Número.
    ''' </summary>
    ''' <remarks></remarks>
    Private _numberValue As Decimal

    ''' <summary>
    ''' Gestiona el objeto PasarelasPC seleccionado en la lista, caso especial.
    ''' </summary>
    ''' <remarks></remarks>
    Private _selectedDocument As OrderDocument

    ''' <summary>
    ''' Gestiona la cancelacion de la search list desde teclas de función
    ''' </summary>
    ''' <remarks></remarks>
    Private _searchCancelled As Boolean

    ''' <summary>
    ''' Defaults to 0, which is TxCierreListBox.OK, before any close is recorded. It is not
    ''' NotClosedYet.
    ''' </summary>
    Private _closeReason As TouchEvent.TxCierreListBox

    ''' <summary>
    ''' Nothing until an event is assigned. The _pendingEvents queue returns events in arrival order
    ''' and does no locking of its own, so use from more than one thread needs outside
    ''' synchronization. _controlCount is a separate field and is not derived from the length of
    ''' _controls.
    ''' </summary>
    Private _currentEvent As TouchEvent
    ''' <summary>
    ''' Sirve para conocer el resultado de un MsgBox
    ''' </summary>
    ''' <remarks></remarks>
    Private _dialogResult As DialogResult
#End Region

#Region "Clases internas"

    ''' <summary>
    ''' Every delegate here except KeyHandler is parameterless, so any matching Sub() can handle
    ''' these events.
    ''' </summary>
    Public Delegate Sub LoadedHandler()

    Public Delegate Sub RefreshedHandler()

    Public Delegate Sub CancelledHandler()

    Public Delegate Sub AcceptedHandler()

    Public Delegate Sub ClosingHandler()

    Public Delegate Sub KeyHandler(ByVal p_byt_Fn As Byte)

#End Region

End Class
