''' <summary>
''' Maintenance of one scheduled sales order (table PedidosProgramadosVenta_Cabecera), read by
''' series and number, with its lines (Lin(1), PedidosProgramadosVenta_Lineas).
''' </summary>
Public Class ScheduledOrderRecord
    Inherits CapaUtil.zMantenimiento

    Public Cabecera As CapaDatos_Gestion.DsPedidosProgramados.PedidosProgramadosVenta_CabeceraRow
    Public Linea As CapaDatos_Gestion.DsPedidosProgramados.PedidosProgramadosVenta_LineasRow

    Public Sub New()
        MyBase.New(0)
        Dim Ds As New CapaDatos_Gestion.DsPedidosProgramados
        Ds.PedidosProgramadosVenta_Cabecera.PrimaryKey = {Ds.PedidosProgramadosVenta_Cabecera.SerieColumn, Ds.PedidosProgramadosVenta_Cabecera.Num_PedidoColumn}
        Ds.PedidosProgramadosVenta_Lineas.PrimaryKey = {Ds.PedidosProgramadosVenta_Lineas.SerieColumn, Ds.PedidosProgramadosVenta_Lineas.Num_PedidoColumn, Ds.PedidosProgramadosVenta_Lineas.LineaColumn}
        EnlaceCabecera(Ds.PedidosProgramadosVenta_Cabecera)
        EnlaceLineas(1, Ds.PedidosProgramadosVenta_Lineas)
    End Sub

    Protected Overrides Sub EnlaceTipadoCabecera(ByRef dr As DataRow)
        Cabecera = dr
    End Sub

    Protected Overrides Sub EnlaceTipadoLineas(nTabla As Integer, ByRef dr As DataRow)
        If nTabla = 1 Then Linea = dr
    End Sub

    ' A new scheduled order takes the configuration's sales series (ParamGenerales.SerieFacturacion_Por_Defecto).
    Protected Overrides Sub ValoresInicialesCabecera(ByRef dr As DataRow)
        Cabecera.Serie = AppState.GeneralParams.SerieFacturacion_Por_Defecto
    End Sub

    ' A new line has no discounts and no surcharge until they are typed (its amounts are worked out from them).
    Protected Overrides Sub ValoresInicialesLineas(nTabla As Integer, ByRef dr As DataRow)
        If nTabla = 1 Then Linea.Dto1 = 0 : Linea.Dto2 = 0 : Linea.Porcen_Recargo = 0
    End Sub

    ' The scheduled order is saved with its amounts, worked out from its lines as a delivery note's are.
    Protected Overrides Sub AntesDeGrabarEnDiscoOMemoria(EsDeDisco As Boolean, ByRef Cancel As Boolean, ByRef MsgError As String)
        SalesNoteMaintenance.Totalizar(Lin(1), Cabecera, "Total_Pedido")
    End Sub

End Class
