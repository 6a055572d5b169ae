''' <summary>
''' Gestión de eventos del menú para el interface Handy. 
''' </summary>
''' <remarks></remarks>
Public Class SelectableItem
    Inherits OrderContext


#Region "Declaraciones"


    ''' <summary>
    ''' Identificador del menú.
    ''' </summary>
    Private _menuId As Integer

    ''' <summary>
    ''' Mensage
    ''' </summary>
    Private _label As String

    ''' <summary>
    ''' Representa el delegado para la gestión del evento.
    ''' </summary>
    ''' <remarks></remarks>
    Public Event Activated As ActivatedHandler


#End Region

#Region "Propiedades"

    ''' <summary>
    ''' Stores the value as given, with no checks. Nothing and empty text are kept as they are.
    ''' </summary>
    Public Property Label() As String
        Get
            Return _label
        End Get
        Set(ByVal value As String)
            _label = value
        End Set
    End Property

#End Region

#Region "Clases internas"

    ''' <summary>
    ''' Activated carries no arguments, so a handler knows which item fired only from the field
    ''' named in its Handles clause.
    ''' </summary>
    Public Delegate Sub ActivatedHandler()

#End Region

End Class
