Imports CapaUtil

Partial Public Class PedidosProgramadosForm
    Inherits zFormBase

    ''' <summary>
    ''' The screen edits the scheduled sales orders with their lines (CapaDatosProcesos's ScheduledOrderRecord)
    ''' over its DataSet.
    ''' </summary>
    Private Sub ActivarTabla(ByVal c As CapaUtil.zFormBase.zClsMtoCfgForm) Handles Me.cfg_ActivarTabla
        c.Ref_Mto = New CapaDatosProcesos.ScheduledOrderRecord
        c.Ref_DataSet = ProgrammedOrdersDataSet
        c.AddBs(OrderHeaderBindingSource)
        c.AddBs(OrderLinesBindingSource)
    End Sub

    ' Under Mono a source over a relation is not told of its header's first row added (a new order): the lines'
    ' source takes the new order's lines again, so they can be typed.
    Private Sub AlEntrarEdicion() Handles Me.cfg_EntrarModo3_Edicion
        OrderHeaderBindingSource.ResetBindings(False)
    End Sub

    ' The key (Serie, Num_Pedido) first, then the header's editable fields in the screen's order.
    Private Sub OrdenControles(ByVal x As CapaUtil.zClsFoco) Handles Me.cfg_OrdenControles
        For Each c As Control In {Serie, Num_Pedido, Codigo_Cliente, Delegacion, Forma_Pago, Representante, Pedido_Desactivado,
                                  Lunes, Martes, Miercoles, Jueves, Viernes, Sabado, Domingo, Todos_Los_Dias}
            x.Add(c)
        Next
    End Sub

End Class
