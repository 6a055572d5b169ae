Imports CapaDatos.DsComandas
Imports CapaUtil

Public Class ServiceScreen
    Inherits Screen

#Region "Declaraciones"

    ''' <summary>
    ''' Any internal function handled or applied in TpvComanda.changeLine()
    ''' </summary>
    ''' <remarks></remarks>
    Private _function As ModTiposTpv.FuncionesTpv

    ''' <summary>
    ''' Menu name
    ''' </summary>
    ''' <remarks></remarks>
    Private _menuName As String

    ''' <summary>
    ''' Prepared row_LineaComandas.
    ''' </summary>
    ''' <remarks></remarks>
    Private _preparedLine As Comandas_LineasRow

    ''' <summary>
    ''' Nombre del artículo (si no hay PLU genérico).
    ''' </summary>
    ''' <remarks></remarks>
    Private _articleName As String

    ''' <summary>
    ''' Prepared row_LineaComandas (sin modificadores para el PLU genérico = Nombre de artículo). 
    ''' </summary>
    ''' <remarks></remarks>
    Private _genericLine As Comandas_LineasRow

    ''' <summary>
    ''' Flag: se indica que se va a poder seleccionar un ARTÍCULO.
    ''' </summary>
    ''' <remarks></remarks>
    Private _canSelectArticle As Boolean

    ''' <summary>
    ''' Assigning a new document moves this screen's Handles handlers to it. Assigning Nothing
    ''' detaches them.
    ''' </summary>
    Private WithEvents _document As OrderDocument
    ''' <summary>
    ''' Starts at 0, which matches no ServiceStep member, because Start is 1.
    ''' </summary>
    Private _step As Integer

    ''' <summary>
    ''' Flag: Hay que volver atrás desde el nombre de artículo.
    ''' </summary>
    ''' <remarks></remarks>
    Private _goBack As Boolean

    ''' <summary>
    ''' Editor de breves.
    ''' </summary>
    ''' <remarks></remarks>
    Private WithEvents _pickList As PickListControl

#End Region

#Region "Propiedades"

    ''' <summary>
    ''' Read-only from outside, so only ServiceScreen can set it.
    ''' </summary>
    Public ReadOnly Property IsComplete As Boolean

#End Region

#Region "Atributos privados"

    ''' <summary>
    ''' No pasa por la normativa TextosComanda
    ''' </summary>
    ''' <remarks></remarks>
    Private Enum ServiceStep As Integer
        ''' <summary>
        ''' Breve
        ''' </summary>
        ''' <remarks></remarks>
        Start = 1

        ''' <summary>
        ''' The brackets are required because Select is a VB keyword.
        ''' </summary>
        [Select] = 2

        ''' <summary>
        ''' Selección de PLUs modificable por el terminal. 
        ''' </summary>
        ''' <remarks></remarks>
        Confirm = 3

        ''' <summary>
        ''' Nombre de artículo genérico.
        ''' </summary>
        ''' <remarks></remarks>
        Finish = 4
    End Enum

#End Region

End Class
