''' <summary>
''' Descripcion, Observaciones and Codigo bind to table Tarifas through TariffBindings.
''' </summary>
Public Class TariffForm

    ''' <summary>
    ''' The screen edits the rates (CapaDatosProcesos's PriceList) over its DataSet.
    ''' </summary>
    Private Sub ActivarTabla(ByVal c As CapaUtil.zFormBase.zClsMtoCfgForm) Handles Me.cfg_ActivarTabla
        c.Ref_Mto = New CapaDatosProcesos.PriceList
        c.Ref_DataSet = TariffDataSet
        c.AddBs(TariffBindings)
    End Sub

    ' The key (Codigo) first, then the fields in the screen's order.
    Private Sub OrdenControles(ByVal x As CapaUtil.zClsFoco) Handles Me.cfg_OrdenControles
        For Each c As Control In {Codigo, Descripcion, Observaciones}
            x.Add(c)
        Next
    End Sub

    ' The search returns the chosen code into Codigo, the key.
    Private Sub ConfigurarControles() Handles Me.cfg_ConfigurarControles
        CodigoBuscar.Cfg01_ControlEnlace = Codigo
        CodigoBuscar.Cfg02_TablaSQL = "Tarifas"
        CodigoBuscar.Cfg03_ColumnasSQL = "Codigo,Descripcion"
    End Sub

End Class
