''' <summary>
''' Controls bind to the Zonas table; Tipo_Oferta stores values 1 to 4.
''' </summary>
Public Class FormZonas

    ''' <summary>
    ''' The screen edits the zones (CapaDatosProcesos's ZoneRecord) over its DataSet.
    ''' </summary>
    Private Sub ActivarTabla(ByVal c As CapaUtil.zFormBase.zClsMtoCfgForm) Handles Me.cfg_ActivarTabla
        c.Ref_Mto = New CapaDatosProcesos.ZoneRecord
        c.Ref_DataSet = DsZonas
        c.AddBs(ZonasBindingSource)
    End Sub

    ' The key (Codigo) first, then the fields in the screen's order.
    Private Sub OrdenControles(ByVal x As CapaUtil.zClsFoco) Handles Me.cfg_OrdenControles
        For Each c As Control In {Codigo, Descripcion, Tipo_Oferta, Dto_Oferta, Tipo_Precio_Oferta}
            x.Add(c)
        Next
    End Sub

    ' The search returns the chosen code into Codigo, the key.
    Private Sub ConfigurarControles() Handles Me.cfg_ConfigurarControles
        CodigoBuscar.Cfg01_ControlEnlace = Codigo
        CodigoBuscar.Cfg02_TablaSQL = "Zonas"
        CodigoBuscar.Cfg03_ColumnasSQL = "Codigo,Descripcion"
    End Sub

End Class
