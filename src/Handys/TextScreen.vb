''' <summary>
''' Representa un objeto de la familia de entrada/menú de tipo Filtro o Consulta en el interface Handy.
''' </summary>
''' <remarks></remarks>
Public Class TextScreen
    Inherits Screen

#Region "Propiedades públicas"

    ''' <summary>
    ''' Read-only, so only TextScreen assigns the text.
    ''' </summary>
    Public ReadOnly Property InputText As String

#End Region

#Region "Variables"

    ''' <summary>
    ''' Control que manipula el interface de usuario.
    ''' </summary>
    ''' <remarks></remarks>
    Private WithEvents _textInput As TextInputControl

    Private _sql As String

#End Region

End Class
