''' <summary>
''' Commission grids follow the current representative through the dataset's foreign-key relations.
''' </summary>
Public Class RepresentativeEditForm

    ''' <summary>
    ''' The screen edits the representatives (CapaDatosProcesos's CommissionCalculator) with their commissions by family
    ''' (Lin(1)) and by article (Lin(2)).
    ''' </summary>
    Private Sub ActivarTabla(ByVal c As CapaUtil.zFormBase.zClsMtoCfgForm) Handles Me.cfg_ActivarTabla
        c.Ref_Mto = New CapaDatosProcesos.CommissionCalculator(True, True)
        c.Ref_DataSet = RepresentativeDataSet
        c.AddBs(RepresentativeBindings)
        c.AddBs(FamilyBindings)
        c.AddBs(ArticleBindings)
    End Sub

    ' The key (Codigo) first, then the representative's fields in the screen's order.
    Private Sub OrdenControles(ByVal x As CapaUtil.zClsFoco) Handles Me.cfg_OrdenControles
        For Each c As Control In {Codigo, Nombre, Direccion, Codigo_Postal, Poblacion, Telefono1, Telefono2, Nif, Comision, Retencion, Observaciones}
            x.Add(c)
        Next
    End Sub

    ' The representatives' search returns the chosen code into Codigo, the key.
    Private Sub ConfigurarControles() Handles Me.cfg_ConfigurarControles
        CodigoBuscar.Cfg01_ControlEnlace = Codigo
        CodigoBuscar.Cfg02_TablaSQL = "Representantes"
        CodigoBuscar.Cfg03_ColumnasSQL = "Codigo,Nombre,Poblacion,Telefono1,Nif"
    End Sub

End Class
