''' <summary>
''' Maintenance of one sales quote (table PresupuestosVenta_Cabecera), read by series and number, with its
''' lines (Lin(1), PresupuestosVenta_Lineas).
''' </summary>
Public Class SalesQuoteRecord
    Inherits CapaUtil.zMantenimiento

    Public Cabecera As CapaDatos_Gestion.DsPresupuestosGestion.PresupuestosVenta_CabeceraRow
    Public Linea As CapaDatos_Gestion.DsPresupuestosGestion.PresupuestosVenta_LineasRow

    Public Sub New()
        MyBase.New(0)
        Dim Ds As New CapaDatos_Gestion.DsPresupuestosGestion
        Ds.PresupuestosVenta_Cabecera.PrimaryKey = {Ds.PresupuestosVenta_Cabecera.SerieColumn, Ds.PresupuestosVenta_Cabecera.Num_PresupuestoColumn}
        Ds.PresupuestosVenta_Lineas.PrimaryKey = {Ds.PresupuestosVenta_Lineas.SerieColumn, Ds.PresupuestosVenta_Lineas.Num_PresupuestoColumn, Ds.PresupuestosVenta_Lineas.LineaColumn}
        EnlaceCabecera(Ds.PresupuestosVenta_Cabecera)
        EnlaceLineas(1, Ds.PresupuestosVenta_Lineas)
    End Sub

    Protected Overrides Sub EnlaceTipadoCabecera(ByRef dr As DataRow)
        Cabecera = dr
    End Sub

    Protected Overrides Sub EnlaceTipadoLineas(nTabla As Integer, ByRef dr As DataRow)
        If nTabla = 1 Then Linea = dr
    End Sub

    ' A new quote takes the configuration's sales series (ParamGenerales.SerieFacturacion_Por_Defecto).
    Protected Overrides Sub ValoresInicialesCabecera(ByRef dr As DataRow)
        Cabecera.Serie = AppState.GeneralParams.SerieFacturacion_Por_Defecto
    End Sub

    ' A new line starts with no amounts (the totals read each of them).
    Protected Overrides Sub ValoresInicialesLineas(nTabla As Integer, ByRef dr As DataRow)
        For Each Campo In {"Unidades", "Precio", "Dto1", "Dto2", "Iva", "Porcen_Iva", "Porcen_Recargo", "Total"}
            dr(Campo) = 0D
        Next
    End Sub

    ' The quote is saved with its amounts, worked out from its lines as a delivery note's are.
    Protected Overrides Sub AntesDeGrabarEnDiscoOMemoria(EsDeDisco As Boolean, ByRef Cancel As Boolean, ByRef MsgError As String)
        SalesNoteMaintenance.Totalizar(Lin(1), Cabecera, "Total_Presupuesto")
    End Sub

End Class
