''' <summary>
''' The result of printing, e-mailing or publishing a saved sales document.
''' </summary>
Public Class DocumentDispatchResult
    Implements IResultSet(Of DocumentDispatchResult.DispatchStatus, String)

    ''' <summary>
    ''' Each status has an explicit number, so Done stays 0 and Failed stays 3 even if the members
    ''' are reordered.
    ''' </summary>
    Public Enum DispatchStatus As Integer
        Done = 0
        NothingToDo = 1
        NotAvailable = 2
        Failed = 3
    End Enum

    Private ReadOnly _status As DispatchStatus
    Private ReadOnly _message As String

    ''' <summary>
    ''' When no message is given, it defaults to an empty string, and both GetMessage and GetData
    ''' then return that string.
    ''' </summary>
    Public Sub New(ByVal status As DispatchStatus, Optional ByVal message As String = "")
        _status = status
        _message = message
    End Sub

    Public Function GetStatus() As DispatchStatus Implements IResultSet(Of DispatchStatus, String).GetStatus
        Return _status
    End Function

    Public Function GetMessage() As String Implements IResultSet(Of DispatchStatus, String).GetMessage
        Return _message
    End Function

    ''' <summary>
    ''' The data is the same string as the message, since this result holds nothing else.
    ''' </summary>
    Public Function GetData() As String Implements IResultSet(Of DispatchStatus, String).GetData
        Return _message
    End Function
End Class
