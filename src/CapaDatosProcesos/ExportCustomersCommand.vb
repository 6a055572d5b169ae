' Returns every customer whose code lies in the inclusive range Customer1 to Customer2, read from
' Clientes in one parameterised query. Each row becomes a ListCustomers entry. Two helpers turn
' null columns into empty text or zero, and a separate call looks up each customer's accumulated
' points. A failed read ends the command with a fixed error text and adds no customers.
Imports BrabeRo.WebLink_Comandos_InOut

''' <summary>
''' Devuelve los clientes de Bdp dentro de un rango de códigos
''' </summary>
Public Class ExportCustomersCommand
    Inherits CapaUtil.BdpSocketCommand(Of wsInputExportCustomers, wsOutputExportCustomers)

    Public Overrides ReadOnly Property sID As String
        Get
            Return StringTable.GetValue(Of String)(1499325414)
        End Get
    End Property

    ''' <summary>
    ''' The customers with their code between Customer1 and Customer2 (Clientes), with their names,
    ''' address, tax id, phones, e-mail, type, price type, country and accumulated points; a failed
    ''' read answers the error.
    ''' </summary>
    Public Overrides Sub EjecutarProceso(pInputParam As wsInputExportCustomers, pOutputParam As wsOutputExportCustomers, pSession As CapaUtil.IBdpSocketSessionInfo)
        Dim Clientes As New CapaDatos.DsClientes.ClientesDataTable
        ' The bounds are passed as SQL parameters, and BETWEEN includes both ends: Customer1 = 10
        ' and Customer2 = 12 returns codes 10, 11 and 12, and a first bound above the second
        ' returns nothing.
        If Not New SessionContext().FillTable(Clientes, "*", "Clientes", "Codigo BETWEEN @Cliente1 AND @Cliente2",
                                             New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Cliente1", pInputParam.Customer1), New SqlClient.SqlParameter("@Cliente2", pInputParam.Customer2)}, "Codigo", True) Then
            pOutputParam.ErrorMessage = "ERROR AL LEER LOS CLIENTES"
            Exit Sub
        End If
        For Each Fila As CapaDatos.DsClientes.ClientesRow In Clientes.Rows
            ' CInt rounds the decimal values to whole numbers, and TotalPoints costs one extra
            ' PuntosAcumulados call per exported customer.
            pOutputParam.Customers.Add(New ListCustomers With {
                .Customer = CInt(Fila.Codigo), .FiscalName = Texto(Fila, "Nombre_Fiscal"), .CommercialName = Texto(Fila, "Nombre_Comercial"),
                .Address = Texto(Fila, "Direccion"), .PostCode = Texto(Fila, "Codigo_Postal"), .Town = Texto(Fila, "Poblacion"), .Province = Texto(Fila, "Provincia"),
                .FINType = Numero(Fila, "TipoDocumento_Cliente"), .FIN = Texto(Fila, "Nif"), .Landline = Texto(Fila, "Tel_Fijo"), .MobilePhone = Texto(Fila, "Tel_Movil"),
                .EMail = Texto(Fila, "E_Mail"), .CustomerType = CInt(Numero(Fila, "Tipo_Cliente")), .PriceType = CInt(Numero(Fila, "Tipo_Precio")),
                .CountryCode = CInt(Numero(Fila, "CodigoPaisResidencia_Cliente")), .TotalPoints = CustomerMaintenance.PuntosAcumulados(Fila.Codigo, "")})
        Next
    End Sub

    ''' <summary>
    ''' A DBNull column becomes an empty string; any other value is converted with CStr.
    ''' </summary>
    Private Shared Function Texto(ByVal Fila As DataRow, ByVal Columna As String) As String
        Return If(Fila.IsNull(Columna), "", CStr(Fila(Columna)))
    End Function

    ''' <summary>
    ''' A DBNull column becomes 0; any other value is converted with CDec, so a null Tipo_Precio is
    ''' exported as 0.
    ''' </summary>
    Private Shared Function Numero(ByVal Fila As DataRow, ByVal Columna As String) As Decimal
        Return If(Fila.IsNull(Columna), 0D, CDec(Fila(Columna)))
    End Function

    Public Overrides Function CrearObjetoSalida(sError As String) As wsOutputExportCustomers
        Return New wsOutputExportCustomers With {.ErrorMessage = sError}
    End Function

    Public Overrides Sub onDispose()
    End Sub
End Class
