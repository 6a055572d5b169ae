''' <summary>
''' Looks up employees in the Camareros table and wraps them in query results. Both lookups use
''' parameterised SQL through zTableAdapter with error dialogs turned off, and they read ErrorCodigo
''' so that a failed read is told apart from an empty one. A failed read carries the adapter's error
''' text, and each row maps to an Employee whose null name becomes an empty string.
''' </summary>
Public Class DocumentPrinter

    Private _session As SessionContext
    Private _settings As PrinterSettings2

    ''' <summary>
    ''' The employee (Camareros) whose e-mail is the one given: found, EmployeeQueryKindOne when no
    ''' employee has it (or it is empty), EmployeeQueryKindNegativeOne when the read fails.
    ''' </summary>
    Public Function ObtenerEmpleadoPorEmail(ByVal email As String) As EmployeeQuery
        ' A blank address can match no one, so it is answered as not found without going to the
        ' database.
        If String.IsNullOrWhiteSpace(email) Then Return New EmployeeQuery(EmployeeQuery.EmployeeQueryKind.EmployeeQueryKindOne)
        Dim tabla As New DataTable
        Dim ta As New CapaUtil.zTableAdapter
        ta.MostrarMensajesError = False
        ' TOP 1 keeps a single row even when several employees share the address, and the address
        ' is trimmed before it is matched.
        ta.FillConParametros(tabla, "TOP 1 Codigo, Nombre", "Camareros", "E_Mail = @Email",
                             New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Email", email.Trim())}, "Codigo", True)
        ' This is checked before the row count so that a failed read is not reported as not found.
        If ta.ErrorCodigo <> 0 Then Return New EmployeeQuery(EmployeeQuery.EmployeeQueryKind.EmployeeQueryKindNegativeOne, ta.ErrorDescripcion)
        If tabla.Rows.Count = 0 Then Return New EmployeeQuery(EmployeeQuery.EmployeeQueryKind.EmployeeQueryKindOne)
        Dim fila As DataRow = tabla.Rows(0)
        Return New EmployeeQuery(New BrabeRo.WebLink_Comandos_InOut.Employee With {
            .Id = CInt(fila("Codigo")),
            .Name = If(fila.IsNull("Nombre"), "", CStr(fila("Nombre")))})
    End Function

    ''' <summary>
    ''' The employees (Camareros) of the codes given, every one when none is given, only the
    ''' salespeople (Empleado_Vendedor) when SoloVendedores: EmployeesQueryKindNegativeOne when the
    ''' read fails.
    ''' </summary>
    Public Function ObtenerEmpleados(ByVal Ids As List(Of Integer), ByVal SoloVendedores As Boolean) As EmployeesQuery
        Dim tabla As New DataTable
        Dim ta As New CapaUtil.zTableAdapter
        ta.MostrarMensajesError = False
        Dim parametros As New List(Of SqlClient.SqlParameter)
        Dim condiciones As New List(Of String)
        ' Each id gets its own parameter; for example, ids {4, 9} give Codigo IN (@Id0, @Id1). A
        ' null or empty list adds no condition, so every employee is read.
        If Ids IsNot Nothing AndAlso Ids.Count > 0 Then
            Dim nombres As New List(Of String)
            For i As Integer = 0 To Ids.Count - 1
                nombres.Add("@Id" & i)
                parametros.Add(New SqlClient.SqlParameter("@Id" & i, Ids(i)))
            Next
            condiciones.Add("Codigo IN (" & String.Join(", ", nombres) & ")")
        End If
        If SoloVendedores Then condiciones.Add("Empleado_Vendedor = 1")
        ' With no conditions the filter is empty; with both, they are joined as, for example,
        ' Codigo IN (@Id0) AND Empleado_Vendedor = 1.
        ta.FillConParametros(tabla, "Codigo, Nombre, Empleado_Vendedor", "Camareros", String.Join(" AND ", condiciones), parametros, "Codigo", True)
        If ta.ErrorCodigo <> 0 Then Return New EmployeesQuery(EmployeesQuery.EmployeesQueryKind.EmployeesQueryKindNegativeOne, ta.ErrorDescripcion)
        Dim empleados As New List(Of BrabeRo.WebLink_Comandos_InOut.Employee)
        For Each fila As DataRow In tabla.Rows
            empleados.Add(New BrabeRo.WebLink_Comandos_InOut.Employee With {
                .Id = CInt(fila("Codigo")),
                .Name = If(fila.IsNull("Nombre"), "", CStr(fila("Nombre"))),
                .Salesperson = Not fila.IsNull("Empleado_Vendedor") AndAlso CBool(fila("Empleado_Vendedor"))})
        Next
        Return New EmployeesQuery(empleados)
    End Function

End Class
