Public Class DocumentPrinter

    Private _session As SessionContext
    ''' <summary>
    ''' Of type PrinterSettings2, not the System.Drawing.Printing PrinterSettings class.
    ''' </summary>
    Private _settings As PrinterSettings2

    ''' <summary>
    ''' The employee (Camareros) whose e-mail is the one given: found, EmployeeQueryKindOne when no
    ''' employee has it (or it is empty), EmployeeQueryKindNegativeOne when the read fails.
    ''' </summary>
    Public Function ObtenerEmpleadoPorEmail(ByVal email As String) As EmployeeQuery
        If String.IsNullOrWhiteSpace(email) Then Return New EmployeeQuery(EmployeeQuery.EmployeeQueryKind.EmployeeQueryKindOne)
        Dim tabla As New DataTable
        Dim ta As New CapaUtil.zTableAdapter
        ta.MostrarMensajesError = False
        ta.FillConParametros(tabla, "TOP 1 Codigo, Nombre", "Camareros", "E_Mail = @Email",
                             New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Email", email.Trim())}, "Codigo", True)
        If ta.ErrorCodigo <> 0 Then Return New EmployeeQuery(EmployeeQuery.EmployeeQueryKind.EmployeeQueryKindNegativeOne, ta.ErrorDescripcion)
        If tabla.Rows.Count = 0 Then Return New EmployeeQuery(EmployeeQuery.EmployeeQueryKind.EmployeeQueryKindOne)
        Dim fila As DataRow = tabla.Rows(0)
        Return New EmployeeQuery(New BrabeRo.WebLink_Comandos_InOut.Employee With {
            .Id = CInt(fila("Codigo")),
            .Name = If(fila.IsNull("Nombre"), "", CStr(fila("Nombre")))})
    End Function

End Class
