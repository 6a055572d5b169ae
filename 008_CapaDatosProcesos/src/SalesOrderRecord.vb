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

End Class
