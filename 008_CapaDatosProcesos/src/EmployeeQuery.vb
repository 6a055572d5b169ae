Imports BrabeRo.WebLink_Comandos_InOut

Partial Public Class EmployeeQuery
    Implements IRequestHandler(Of xwsOutputGetEmployee)

    Private _kind As EmployeeQueryKind

    ''' <summary>
    ''' Members run from -2 to 2. An unassigned _kind holds 0, which is EmployeeQueryKindZero.
    ''' </summary>
    Public Enum EmployeeQueryKind As Integer
        EmployeeQueryKindNegativeTwo = -2
        EmployeeQueryKindNegativeOne = -1
        EmployeeQueryKindZero = 0
        EmployeeQueryKindOne = 1
        EmployeeQueryKindTwo = 2
    End Enum
End Class
