Partial Public Class BudgetForm

    ''' <summary>
    ''' The screen edits the sales quotes with their lines (CapaDatosProcesos's SalesQuoteRecord) over its DataSet.
    ''' </summary>
    Private Sub ActivarTabla(ByVal c As CapaUtil.zFormBase.zClsMtoCfgForm) Handles Me.cfg_ActivarTabla
        c.Ref_Mto = New CapaDatosProcesos.SalesQuoteRecord
        c.Ref_DataSet = PresupuestosDataSet
        c.AddBs(PresupuestosBindingSource)
        c.AddBs(LineasBindingSource)
    End Sub

    ' Under Mono the lines' source takes its relation's list from the header's current row only when the header's
    ' list is reset, not when a header row is added (a document read or new): it is reset then.
    Private Sub CabeceraActual(sender As Object, e As System.ComponentModel.ListChangedEventArgs) Handles PresupuestosBindingSource.ListChanged
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded Then PresupuestosBindingSource.ResetBindings(False)
    End Sub

    ' The key (Serie, Num_Presupuesto) first, then the header's editable fields in the screen's order.
    Private Sub OrdenControles(ByVal x As CapaUtil.zClsFoco) Handles Me.cfg_OrdenControles
        For Each c As Control In {Serie, Num_Presupuesto, Fecha_Presupuesto, Referencia, Codigo_Cliente, Delegacion, Forma_Pago, Tarifa_Venta, Representante,
                                  Agencia_Transporte, Forma_Envio, Num_Bultos, Notas_Presupuesto1, Notas_Presupuesto2, Notas_Presupuesto3, Notas_Presupuesto4, Notas_Presupuesto5}
            x.Add(c)
        Next
    End Sub

End Class
