Imports CapaUtil

''' <summary>
''' Gestión de eventos de visualización de líneas de datos.
''' </summary>
''' <remarks></remarks>
Public Class RecordInputControl
    Inherits OrderContext

#Region "Declaraciones"

    ''' <summary>
    ''' Representa el número de línea en la que el Handy se posiciona para imprimir la lista.
    ''' </summary>
    ''' <remarks></remarks>
    Public FieldIndex As Integer

    Public FieldCount As Integer

    ''' <summary>
    ''' The Protected fields of this class are shared with subclasses, which can read and change
    ''' them directly.
    ''' </summary>
    Protected _maxLength As Integer

    ''' <summary>
    ''' Representa las claves únicas
    ''' </summary>
    ''' <remarks></remarks>
    Private _config As PrinterConfig

    Protected _lineCount As Integer
    ''' <summary>
    ''' Carga todos los datos de la tabla correspondiente.
    ''' </summary>
    ''' <remarks></remarks>
    Private _data As DataTable

    ''' <summary>
    ''' Guarda los campos utilizados para calcular las claves únicas.
    ''' </summary>
    ''' <remarks></remarks>
    Private _keyFields As String()

    ''' <summary>
    ''' Representa el Handy de la última fila seleccionada.
    ''' </summary>
    ''' <remarks></remarks>
    Protected _rowIndex As Integer

    ''' <summary>
    ''' Representa el número de pulsaciones en el Handy de la selección actual.
    ''' </summary>
    ''' <remarks></remarks>
    Protected _columnIndex As Integer

    Protected _currentRow As DataRow

    ''' <summary>
    ''' Campo búsqueda
    ''' </summary>
    ''' <remarks></remarks>
    Private _searchField As String

    ''' <summary>
    ''' Rama búsqueda
    ''' </summary>
    ''' <remarks></remarks>
    Private _searchBranch As String

    ''' <summary>
    ''' En vez de | para separar en el texto de búsqueda
    ''' </summary>
    ''' <remarks></remarks>
    Private _separator As Char

    Protected _isModified As Boolean

    Private _title As String

#End Region

#Region "Propiedades"
    ''' <summary>
    ''' Indica si el manejador Actual, según estado, es modificable o no.
    ''' Si es de tipo Modificación o Borrado se considera que no lo es.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property IsActive() As Boolean
        Get
            ' Always the negation of IsEditable. There is no setter, so change IsEditable to
            ' change this.
            Return Not IsEditable
        End Get
    End Property

    ''' <summary>
    ''' Auto-property that defaults to False, so IsActive is True until this is set.
    ''' </summary>
    Public Property IsEditable As Boolean

#End Region

#Region "Enumeraciones"

    ''' <summary>
    ''' Stored as Byte, so only 0 to 255 fit. The defined values are 0 to 2.
    ''' </summary>
    Public Enum InputMode As Byte
        ''' <summary>
        ''' modo Nuevo
        ''' </summary>
        ''' <remarks></remarks>
        Standard = 0
        ''' <summary>
        ''' modo Seleccionar
        ''' </summary>
        ''' <remarks></remarks>
        Alternate = 1
        ''' <summary>
        ''' modo Buscar
        ''' </summary>
        ''' <remarks></remarks>
        Extended = 2
    End Enum

#End Region

#Region "Clases internas"

    Public Event RowTouched As RecordTouchHandler

    ''' <summary>
    ''' Representa el evento en el que se recibe la fila a imprimir en el handy, y se deciden/envían todos los datos.
    ''' </summary>
    ''' <remarks></remarks>
    Public Event FieldEdited As FieldEditHandler

    Public Delegate Sub RecordTouchHandler(ByVal p_drw_Seleccionada As DataRow, ByVal p_enm_TipoRet As EldaTor.TOUCH_TYPES, ByVal p_int_PulsadasPGM As Integer, ByVal pEsConsulta As Boolean)

    ''' <summary>
    ''' Every parameter except the row is ByRef. Handlers write the fill text, both values and the
    ''' InputMode back into the raiser's variables. With several handlers, each sees the writes of
    ''' those before it, and the last write wins.
    ''' </summary>
    Public Delegate Sub FieldEditHandler(ByVal p_drw_Imprimir As DataRow, ByRef p_str_Relleno As String, ByRef p_str_Val1 As String, ByRef p_str_Val2 As String, ByRef p_enm_Rama As InputMode)

#End Region

End Class
