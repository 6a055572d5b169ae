' Answers a request for a list of employees. Results are either a status with a message or a list
' of Employee with status zero. FillDocuments writes the list and the message into
' xwsOutputGetEmployees. The error code and error text report the same status and message.
Imports BrabeRo.WebLink_Comandos_InOut

Partial Public Class EmployeesQuery
    Implements IRequestHandler(Of xwsOutputGetEmployees)

    Private _kind As EmployeesQueryKind

    Public Enum EmployeesQueryKind As Integer
        EmployeesQueryKindNegativeTwo = -2
        EmployeesQueryKindNegativeOne = -1
        EmployeesQueryKindZero = 0
        EmployeesQueryKindOne = 1
    End Enum
    Private _data As List(Of Employee)
    Private _message As String = ""

    ''' <summary>
    ''' A result that only reports Estado (0 is success), with its message.
    ''' </summary>
    Public Sub New(ByVal Estado As EmployeesQueryKind, Optional ByVal Mensaje As String = "")
        _kind = Estado
        ' A Nothing message is stored as "", keeping ErrorMessage and GetErrorText free of
        ' Nothing.
        _message = If(Mensaje, "")
    End Sub

    Public Sub New(ByVal Datos As List(Of Employee))
        _kind = EmployeesQueryKind.EmployeesQueryKindZero
        ' The list is kept by reference, so later changes by the caller also reach the output.
        _data = Datos
    End Sub

    Public Function GetStatus() As EmployeesQueryKind
        Return _kind
    End Function

    Public Function GetData() As List(Of Employee)
        Return _data
    End Function

    Public Sub FillDocuments(ByVal output As xwsOutputGetEmployees) Implements IRequestHandler(Of xwsOutputGetEmployees).FillDocuments
        ' A status-only result leaves _data Nothing, so Employees gets Nothing rather than an
        ' empty list.
        output.Employees = _data
        output.ErrorMessage = _message
    End Sub

    ''' <summary>
    ''' The status as the code the web link answers with (0 when there is no error).
    ''' </summary>
    Public Function GetErrorCode() As ErrorMessages.ErrorCode Implements IRequestHandler(Of xwsOutputGetEmployees).GetErrorCode
        ' The cast goes number for number: EmployeesQueryKindNegativeOne gives ErrorCode -1.
        Return CType(CInt(_kind), ErrorMessages.ErrorCode)
    End Function

    Public Function GetErrorText() As String Implements IRequestHandler(Of xwsOutputGetEmployees).GetErrorText
        Return _message
    End Function
End Class
