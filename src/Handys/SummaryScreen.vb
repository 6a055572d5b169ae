Imports CapaDatos.DsComandas
Imports CapaUtil

Public Class SummaryScreen
    Inherits Screen

#Region "Declaraciones"


    ''' <summary>
    ''' Prepared row_LineaComandas (para PLUGENÉRICO != NULL).
    ''' </summary>
    ''' <remarks></remarks>
    Private _line As Comandas_LineasRow

    ''' <summary>
    ''' Representa las claves únicas de selección
    ''' </summary>
    ''' <remarks></remarks>
    Private _config As PrinterConfig

    ''' <summary>
    ''' Tx bloqueo SYNCHRO MESSAGE indicando que se espera respuesta Tipo I. 
    ''' </summary>
    ''' <remarks></remarks>
    Private _syncLayout As LayoutInfo

    ''' <summary>
    ''' Control de eventos relacionados con teclas así como sus modificadores.
    ''' </summary>
    ''' <remarks></remarks>
    Private WithEvents _toggle As ToggleControl

    ''' <summary>
    ''' _firstItem, _secondItem and _thirdItem share a type. Handlers are told apart by the field
    ''' named in their Handles clause.
    ''' </summary>
    Private WithEvents _firstItem As SelectableItem

    ''' <summary>
    ''' Editor de breves
    ''' </summary>
    ''' <remarks></remarks>
    Private WithEvents _pickList As PickListControl

    ''' <summary>
    ''' Representa las claves únicas
    ''' </summary>
    ''' <remarks></remarks>
    Private WithEvents _grid As GridControl

    Private WithEvents _recordInput As RecordInputControl

    Private WithEvents _secondItem As SelectableItem

    Private WithEvents _thirdItem As SelectableItem

    ''' <summary>
    ''' Tipo de selector de cantidad: entero o con decimales.
    ''' </summary>
    ''' <remarks></remarks>
    Private _quantityType As Integer

    ''' <summary>
    ''' Decimal holds whole and fractional quantities exactly. _quantityType decides which kind the
    ''' selector offers.
    ''' </summary>
    Private _quantity As Decimal

#End Region


#Region "Clases internas"

    ''' <summary>
    ''' No underlying type is given, so it is Integer. Values start at 1, so a default 0 is not a
    ''' SummaryView member.
    ''' </summary>
    Private Enum SummaryView
        Summary = 1


        ''' <summary>
        ''' La breve se puede modificar en el terminal. 
        ''' </summary>
        ''' <remarks></remarks>
        Detail = 2
    End Enum

#End Region

End Class
