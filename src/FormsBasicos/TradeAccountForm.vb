Partial Public Class TradeAccountForm

    ''' <summary>
    ''' The commercial customers screen edits the customers (CapaDatosProcesos's CustomerMaintenance, without line tables,
    ''' as a simplified entry like the point of sale's Clientes: no payment, rate or tax fields to check)
    ''' over its DataSet, as the back office's customer screen does.
    ''' </summary>
    Private Sub ActivarTabla(ByVal c As CapaUtil.zFormBase.zClsMtoCfgForm) Handles Me.cfg_ActivarTabla
        c.Ref_Mto = New CustomerMaintenance(False, False, False, False, True)
        c.Ref_DataSet = ClientDataSet
        c.AddBs(ClientBindingSource)
    End Sub

    ' The key (Codigo) first, then the customer's fields in the screen's order.
    Private Sub OrdenControles(ByVal x As CapaUtil.zClsFoco) Handles Me.cfg_OrdenControles
        For Each c As Control In {Codigo, Nombre_Fiscal, Nombre_Comercial, Direccion, Direccion2, Codigo_Postal, Poblacion, Provincia, Pais, TipoDocumento_Cliente, Nif, Tel_Fijo, Tel_Movil, E_Mail}
            x.Add(c)
        Next
    End Sub

    ' The customer search returns the chosen code into Codigo, the key.
    Private Sub ConfigurarControles() Handles Me.cfg_ConfigurarControles
        CodigoBuscar.Cfg01_ControlEnlace = Codigo
        CodigoBuscar.Cfg02_TablaSQL = "Clientes"
        CodigoBuscar.Cfg03_ColumnasSQL = "Codigo,Nombre_Fiscal,Nombre_Comercial,Codigo_Postal,Poblacion,Tel_Fijo,Tel_Movil,Nif"
    End Sub

End Class
