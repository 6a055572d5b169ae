Imports BrabeRo.WebLink_Comandos_InOut

Partial Public Class EmployeesQuery
    Implements IRequestHandler(Of xwsOutputGetEmployees)

    Private _kind As EmployeesQueryKind

    ''' <summary>
    ''' Members run from -2 to 1. An unassigned _kind holds 0, which is EmployeesQueryKindZero.
    ''' </summary>
    Public Enum EmployeesQueryKind As Integer
        EmployeesQueryKindNegativeTwo = -2
        EmployeesQueryKindNegativeOne = -1
        EmployeesQueryKindZero = 0
        EmployeesQueryKindOne = 1
    End Enum
End Class
