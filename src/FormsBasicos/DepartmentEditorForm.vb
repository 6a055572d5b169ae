Imports CapaUtil

''' <summary>
''' Maintenance of the departments (table Departamentos): code and description, kept through CapaDatosProcesos's
''' DepartmentLookup. The settings and article screens open it from their department fields.
''' </summary>
Public Class DepartmentEditorForm

    Private Departamentos As New DepartmentLookup(False, False)

    Private Sub DepartmentEditorForm_cfg_ActivarTabla(c As zClsMtoCfgForm) Handles Me.cfg_ActivarTabla
        c.Ref_Mto = Departamentos.Referencia
        c.Ref_DataSet = DepartamentosDataSet
        c.AddBs(DepartamentosBindingSource)
    End Sub

    Private Sub DepartmentEditorForm_cfg_ConfigurarControles() Handles Me.cfg_ConfigurarControles
        ' The search button writes the picked code into the Codigo editor.
        CodigoBuscar.Cfg01_ControlEnlace = Codigo
        CodigoBuscar.Cfg02_TablaSQL = "Departamentos"
        CodigoBuscar.Cfg03_ColumnasSQL = "Codigo,Descripcion"
    End Sub

    Private Sub DepartmentEditorForm_cfg_OrdenControles(f As zClsFoco) Handles Me.cfg_OrdenControles
        f.Add(Codigo, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        f.Add(Descripcion, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
    End Sub

End Class
