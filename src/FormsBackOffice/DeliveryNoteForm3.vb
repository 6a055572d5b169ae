Partial Public Class DeliveryNoteForm3

    ''' <summary>
    ''' The screen edits the sales orders with their lines (CapaDatosProcesos's SalesOrderRecord) over its DataSet.
    ''' </summary>
    Private Sub ActivarTabla(ByVal c As CapaUtil.zFormBase.zClsMtoCfgForm) Handles Me.cfg_ActivarTabla
        c.Ref_Mto = New CapaDatosProcesos.SalesOrderRecord
        c.Ref_DataSet = DsPedidosGestion
        c.AddBs(PedidoBindingSource)
        c.AddBs(DeliveryNoteBindingSource)
    End Sub

    ' Under Mono the lines' source takes its relation's list from the header's current row only when the header's
    ' list is reset, not when a header row is added (a document read or new): it is reset then.
    Private Sub CabeceraActual(sender As Object, e As System.ComponentModel.ListChangedEventArgs) Handles PedidoBindingSource.ListChanged
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded Then PedidoBindingSource.ResetBindings(False)
    End Sub

    ' The key (Serie, Num_Pedido) first, then the header's editable fields in the screen's order.
    Private Sub OrdenControles(ByVal x As CapaUtil.zClsFoco) Handles Me.cfg_OrdenControles
        For Each c As Control In {Serie, Num_Pedido, Fecha_Pedido, Referencia, Codigo_Cliente, Delegacion, Forma_Pago, Tarifa_Venta, Representante,
                                  Agencia_Transporte, Forma_Envio, Num_Bultos, Notas_Pedido1, Notas_Pedido2, Notas_Pedido3, Notas_Pedido4, Notas_Pedido5}
            x.Add(c)
        Next
    End Sub

End Class
