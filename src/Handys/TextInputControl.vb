Imports System.Text

''' <summary>
''' Administra la creación del filtro sobre el Handy.
''' </summary>
''' <remarks></remarks>
Public Class TextInputControl
    Inherits OrderContext

#Region "Declaraciones"

    ''' <summary>
    ''' Será el filtro que se irá confeccionando.
    ''' </summary>
    ''' <remarks></remarks>
    Private _filter As StringBuilder

    ''' <summary>
    ''' Representa la posición en la que se sitúa el siguiente carácter.
    ''' </summary>
    ''' <remarks></remarks>
    Private _position As Integer

    Private _length As Integer

#End Region

#Region "Clases internas"

    Public Event Changed As ChangedHandler

    Public Event Submitted As SubmitHandler

    Public Delegate Sub ChangedHandler()

    ''' <summary>
    ''' Only Submitted hands over the text. Changed carries no arguments.
    ''' </summary>
    Public Delegate Sub SubmitHandler(ByVal p_str_Sql As String)

#End Region

End Class
