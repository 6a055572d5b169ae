''' <summary>
''' The numbered messages the vending screens show the customer (what each one says comes from
''' the screen that shows it). A number with no message gives "".
''' </summary>
Public Module MessageResources

    Private ReadOnly Textos As New Dictionary(Of Decimal, String) From {
        {18, "GRACIAS POR SU COMPRA"},
        {19, "GUARDANDO EL PEDIDO. ESPERE POR FAVOR"},
        {20, "PASE POR CAJA PARA PAGAR SU PEDIDO"},
        {28, "EL PAGO NO SE HA REALIZADO"},
        {30, "SIGA LAS INSTRUCCIONES DEL DATÁFONO"},
        {43, "SALDO"},
        {46, "NO SE HA PODIDO LEER LA TARJETA"},
        {47, "LA TARJETA NO ES UNA TARJETA PREPAGO"},
        {48, "TARJETA BLOQUEADA"},
        {49, "TARJETA ANULADA"},
        {50, "TARJETA CADUCADA EL"},
        {51, "TARJETA NO REGISTRADA"},
        {52, "SALDO INSUFICIENTE"},
        {1000, "¿DESEA CONFIRMAR EL PEDIDO SIN PAGO NI TICKET?"}}

    Public Function GetText(ByVal Numero As Decimal) As String
        Dim Texto As String = Nothing
        If Textos.TryGetValue(Numero, Texto) Then Return Texto
        Return ""
    End Function

End Module
