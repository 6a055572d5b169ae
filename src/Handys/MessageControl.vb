''' <summary>
''' Gestión de eventos de escritura alfanumérica.
''' </summary>
''' <remarks></remarks>
Public Class MessageControl
    Inherits OrderContext

#Region "Declaraciones"

    Private _text As String
    Private _type As Integer

    ''' <summary>
    ''' Mensaje
    ''' </summary>
    ''' <remarks></remarks>
    Private _message As String

    Public Event Dismissed As DismissedHandler

#End Region

#Region "Clases internas"

    ''' <summary>
    ''' Dismissed passes no result, so listeners cannot learn from the event how the message was
    ''' closed.
    ''' </summary>
    Public Delegate Sub DismissedHandler()

#End Region

End Class
