Imports BrabeRo.WebLink_Comandos_InOut

''' <summary>
''' The payment methods (tenders) the web link is given, or why they could not be read: status 0
''' is success.
''' </summary>
Public Class TenderListCommand
    Implements IResultSet(Of TenderListCommand.TenderListKind, List(Of Tender))

    ''' <summary>
    ''' The numeric values are what GetStatus reports: 0 when the list was read, -1 when the data
    ''' could not be read.
    ''' </summary>
    Public Enum TenderListKind As Integer
        Correcto = 0
        ErrorDatos = -1
    End Enum

    Private ReadOnly _kind As TenderListKind
    Private ReadOnly _data As List(Of Tender)
    Private ReadOnly _message As String = ""

    ''' <summary>
    ''' Builds a result with no tenders; a Nothing message is stored as "", so GetMessage never
    ''' returns Nothing.
    ''' </summary>
    Public Sub New(ByVal Estado As TenderListKind, Optional ByVal Mensaje As String = "")
        _kind = Estado
        _message = If(Mensaje, "")
        _data = New List(Of Tender)
    End Sub

    ''' <summary>
    ''' Success result: a Nothing list becomes an empty one, so GetData always returns a list, and
    ''' the message stays "".
    ''' </summary>
    Public Sub New(ByVal Datos As List(Of Tender))
        _kind = TenderListKind.Correcto
        _data = If(Datos, New List(Of Tender))
    End Sub

    Public Function GetStatus() As TenderListKind Implements IResultSet(Of TenderListKind, List(Of Tender)).GetStatus
        Return _kind
    End Function

    Public Function GetMessage() As String Implements IResultSet(Of TenderListKind, List(Of Tender)).GetMessage
        Return _message
    End Function

    ''' <summary>
    ''' Returns the held list itself, so a caller's changes to it show in later calls.
    ''' </summary>
    Public Function GetData() As List(Of Tender) Implements IResultSet(Of TenderListKind, List(Of Tender)).GetData
        Return _data
    End Function

End Class
