Imports CapaUtil


''' <summary>
''' Controls and their bindings to the Marcas table are set up in the designer partial.
''' </summary>
Public Class MarcasForm

    ''' <summary>
    ''' The screen edits the brands (CapaDatosProcesos's BrandNameLookup) over its DataSet.
    ''' </summary>
    Private Sub ActivarTabla(ByVal c As CapaUtil.zFormBase.zClsMtoCfgForm) Handles Me.cfg_ActivarTabla
        c.Ref_Mto = New CapaDatosProcesos.BrandNameLookup
        c.Ref_DataSet = BrandsDataSet
        c.AddBs(BrandsBindingSource)
    End Sub

    ' The key (Codigo) first, then the fields in the screen's order.
    Private Sub OrdenControles(ByVal x As CapaUtil.zClsFoco) Handles Me.cfg_OrdenControles
        For Each c As Control In {Codigo, Descripcion}
            x.Add(c)
        Next
    End Sub

    ' The search returns the chosen code into Codigo, the key.
    Private Sub ConfigurarControles() Handles Me.cfg_ConfigurarControles
        CodigoBuscar.Cfg01_ControlEnlace = Codigo
        CodigoBuscar.Cfg02_TablaSQL = "Marcas"
        CodigoBuscar.Cfg03_ColumnasSQL = "Codigo,Descripcion"
    End Sub

End Class
