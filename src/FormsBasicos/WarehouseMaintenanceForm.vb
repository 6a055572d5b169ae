Imports CapaUtil

''' <summary>
''' Maintenance of the warehouses (table Almacenes): code and description, kept through CapaDatosProcesos's
''' WarehouseLookup. The settings screens open it from their warehouse fields.
''' </summary>
Public Class WarehouseMaintenanceForm

    Private Almacenes As New WarehouseLookup

    Private Sub WarehouseMaintenanceForm_cfg_ActivarTabla(c As zClsMtoCfgForm) Handles Me.cfg_ActivarTabla
        c.Ref_Mto = Almacenes.Referencia
        c.Ref_DataSet = AlmacenesDataSet
        c.AddBs(AlmacenesBindingSource)
    End Sub

    Private Sub WarehouseMaintenanceForm_cfg_ConfigurarControles() Handles Me.cfg_ConfigurarControles
        ' The search button writes the picked code into the Codigo editor.
        CodigoBuscar.Cfg01_ControlEnlace = Codigo
        CodigoBuscar.Cfg02_TablaSQL = "Almacenes"
        CodigoBuscar.Cfg03_ColumnasSQL = "Codigo,Descripcion"
    End Sub

    Private Sub WarehouseMaintenanceForm_cfg_OrdenControles(f As zClsFoco) Handles Me.cfg_OrdenControles
        f.Add(Codigo, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        f.Add(Descripcion, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
    End Sub

End Class
