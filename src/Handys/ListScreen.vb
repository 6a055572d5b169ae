Imports CapaDatos.DsComandas
Imports CapaUtil


''' <summary>
''' Representa un objeto de la familia de entrada/menú de tipo Artículo en el interface Handy.
''' </summary>
''' <remarks></remarks>
Public Class ListScreen
    Inherits Screen

#Region "Declaraciones"

    ''' <summary>
    ''' Manejador de listas.
    ''' </summary>
    ''' <remarks></remarks>
    Private WithEvents _orderGroup As OrderGroup

    ''' <summary>
    ''' Buffer para guardar los datos del Tx.
    ''' </summary>
    ''' <remarks></remarks>
    Private _buffer As DataRow

    ''' <summary>
    ''' Representa las claves únicas
    ''' </summary>
    ''' <remarks></remarks>
    Private _config As PrinterConfig

    ''' <summary>
    ''' Tx bloqueo SYNCHRO MESSAGE indicando que se espera respuesta artículos (-> PickList)
    ''' </summary>
    ''' <remarks></remarks>
    Private _syncLayout As LayoutInfo

    Private _isBusy As Boolean

    ''' <summary>
    ''' Control de eventos relacionados con teclas así como sus modificadores.
    ''' </summary>
    ''' <remarks></remarks>
    Private WithEvents _toggle As ToggleControl

    ''' <summary>
    ''' The three SelectableItem fields share one type, and handlers tell them apart by the field
    ''' named in their Handles clause. Assigning a new object to a WithEvents field moves those
    ''' handlers to it. Assigning Nothing detaches them.
    ''' </summary>
    Private WithEvents _firstItem As SelectableItem

    Private WithEvents _pickList As PickListControl

    Private WithEvents _grid As GridControl

    Private WithEvents _recordInput As RecordInputControl

    Private WithEvents _secondItem As SelectableItem

    Private WithEvents _thirdItem As SelectableItem

    ''' <summary>
    ''' Representa si el manejador está en proceso de selección (serial/piece) de un artículo
    ''' </summary>
    ''' <remarks></remarks>
    Private _mode As ListScreenMode

#End Region

#Region "Propiedades"

    Public ReadOnly Property IsReady As Boolean

#End Region

#Region "Clases internas"

    ''' <summary>
    ''' Browse is 0, so _mode is Browse until it is set.
    ''' </summary>
    Private Enum ListScreenMode As Integer
        ''' <summary>
        ''' Selección Serial
        ''' </summary>
        ''' <remarks></remarks>
        Browse = 0

        ''' <summary>
        ''' Selección por unidades
        ''' </summary>
        ''' <remarks></remarks>
        Edit = 1
    End Enum

#End Region

End Class
