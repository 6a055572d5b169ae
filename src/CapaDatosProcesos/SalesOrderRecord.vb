''' <summary>
''' Maintenance of one sales order (table PedidosVenta_Cabecera), read by series and number, with its
''' lines (Lin(1), PedidosVenta_Lineas).
''' </summary>
Public Class SalesOrderRecord
    Inherits CapaUtil.zMantenimiento

    Public Cabecera As CapaDatos_Gestion.DsPedidosGestion.PedidosVenta_CabeceraRow
    Public Linea As CapaDatos_Gestion.DsPedidosGestion.PedidosVenta_LineasRow

    Public Sub New()
        MyBase.New(0)
        Dim Ds As New CapaDatos_Gestion.DsPedidosGestion
        Ds.PedidosVenta_Cabecera.PrimaryKey = {Ds.PedidosVenta_Cabecera.SerieColumn, Ds.PedidosVenta_Cabecera.Num_PedidoColumn}
        Ds.PedidosVenta_Lineas.PrimaryKey = {Ds.PedidosVenta_Lineas.SerieColumn, Ds.PedidosVenta_Lineas.Num_PedidoColumn, Ds.PedidosVenta_Lineas.LineaColumn}
        EnlaceCabecera(Ds.PedidosVenta_Cabecera)
        EnlaceLineas(1, Ds.PedidosVenta_Lineas)
    End Sub

    Protected Overrides Sub EnlaceTipadoCabecera(ByRef dr As DataRow)
        Cabecera = dr
    End Sub

    Protected Overrides Sub EnlaceTipadoLineas(nTabla As Integer, ByRef dr As DataRow)
        If nTabla = 1 Then Linea = dr
    End Sub

    ' A new order takes the configuration's sales series (ParamGenerales.SerieFacturacion_Por_Defecto).
    Protected Overrides Sub ValoresInicialesCabecera(ByRef dr As DataRow)
        Cabecera.Serie = AppState.GeneralParams.SerieFacturacion_Por_Defecto
    End Sub

    ' A new line starts with no amounts (the totals read each of them).
    Protected Overrides Sub ValoresInicialesLineas(nTabla As Integer, ByRef dr As DataRow)
        For Each Campo In {"Unidades", "Precio", "Dto1", "Dto2", "Iva", "Porcen_Iva", "Porcen_Recargo", "Total"}
            dr(Campo) = 0D
        Next
    End Sub

    ' The order is saved with its amounts, worked out from its lines as a delivery note's are.
    Protected Overrides Sub AntesDeGrabarEnDiscoOMemoria(EsDeDisco As Boolean, ByRef Cancel As Boolean, ByRef MsgError As String)
        SalesNoteMaintenance.Totalizar(Lin(1), Cabecera, "Total_Pedido")
    End Sub

End Class
