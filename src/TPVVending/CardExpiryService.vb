''' <summary>
''' A customer's prepaid card (type 1, numbered by the customer's code): the card's expiry and
''' the customer's sales block.
''' </summary>
Public Module CardExpiryService

    ''' <summary>
    ''' The customer card's expiry date (the minimum date when it has none).
    ''' </summary>
    Public Function GetExpiryDate(ByVal Numero As Decimal) As Date
        Dim Cliente As CapaDatos.DsClientes.ClientesRow = CapaDatosProcesos.CustomerMaintenance.ObtenerCliente(Numero)
        If Cliente Is Nothing OrElse IsDBNull(Cliente("Fecha_CaducidadTarjeta")) Then Return CapaUtil.zSQL.FechaMinima()
        Return CDate(Cliente("Fecha_CaducidadTarjeta"))
    End Function

    ''' <summary>
    ''' True, with the reason in Texto, when the customer's sales are blocked.
    ''' </summary>
    Public Function HasWarning(ByVal Numero As Decimal, ByRef Texto As String) As Boolean
        Dim Cliente As CapaDatos.DsClientes.ClientesRow = CapaDatosProcesos.CustomerMaintenance.ObtenerCliente(Numero)
        If Cliente Is Nothing OrElse IsDBNull(Cliente("Bloquear_Ventas")) OrElse Not CBool(Cliente("Bloquear_Ventas")) Then Return False
        Texto = If(IsDBNull(Cliente("Motivo_Bloqueo")), "", CStr(Cliente("Motivo_Bloqueo")))
        Return True
    End Function

End Module
