' Answers a single-employee request. Results are either a status with a message or an Employee
' with status zero. FillDocuments and the two error members pass these to the web link.
Imports BrabeRo.WebLink_Comandos_InOut

Partial Public Class EmployeeQuery
    Implements IRequestHandler(Of xwsOutputGetEmployee)

    Private _kind As EmployeeQueryKind

    Public Enum EmployeeQueryKind As Integer
        EmployeeQueryKindNegativeTwo = -2
        EmployeeQueryKindNegativeOne = -1
        EmployeeQueryKindZero = 0
        EmployeeQueryKindOne = 1
        EmployeeQueryKindTwo = 2
    End Enum
    Private _data As Employee
    Private _message As String = ""

    ''' <summary>
    ''' A result that only reports Estado (0 is success), with its message.
    ''' </summary>
    Public Sub New(ByVal Estado As EmployeeQueryKind, Optional ByVal Mensaje As String = "")
        _kind = Estado
        ' If turns a Nothing message into "", so FillDocuments and GetErrorText never hand out
        ' Nothing.
        _message = If(Mensaje, "")
    End Sub

    Public Sub New(ByVal Datos As Employee)
        ' _message keeps its "" initializer here, so a successful result carries no error text.
        _kind = EmployeeQueryKind.EmployeeQueryKindZero
        _data = Datos
    End Sub

    Public Function GetStatus() As EmployeeQueryKind
        Return _kind
    End Function

    Public Function GetData() As Employee
        Return _data
    End Function

    Public Sub FillDocuments(ByVal output As xwsOutputGetEmployee) Implements IRequestHandler(Of xwsOutputGetEmployee).FillDocuments
        ' A status-only result has no Employee, so the output receives Nothing for it.
        output.Employee = _data
        output.ErrorMessage = _message
    End Sub

    ''' <summary>
    ''' The status as the code the web link answers with (0 when there is no error).
    ''' </summary>
    Public Function GetErrorCode() As ErrorMessages.ErrorCode Implements IRequestHandler(Of xwsOutputGetEmployee).GetErrorCode
        ' The cast goes number for number, so EmployeeQueryKindNegativeTwo becomes ErrorCode -2,
        ' named or not.
        Return CType(CInt(_kind), ErrorMessages.ErrorCode)
    End Function

    Public Function GetErrorText() As String Implements IRequestHandler(Of xwsOutputGetEmployee).GetErrorText
        Return _message
    End Function
End Class
