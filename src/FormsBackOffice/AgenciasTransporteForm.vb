Imports CapaDatos.Tablas.TablasSistema
Imports CapaDatos.Tablas.TablasGestion
Imports CapaUtil

''' <summary>
''' Every field binds to Agencias_Transporte through AgenciasBindingSource, set in the designer
''' partial.
''' </summary>
Public Class AgenciasTransporteForm

    ''' <summary>
    ''' The screen edits the transport agencies (CapaDatosProcesos's Carrier) over its DataSet.
    ''' </summary>
    Private Sub ActivarTabla(ByVal c As CapaUtil.zFormBase.zClsMtoCfgForm) Handles Me.cfg_ActivarTabla
        c.Ref_Mto = New CapaDatosProcesos.Carrier
        c.Ref_DataSet = AgenciasDataSet
        c.AddBs(AgenciasBindingSource)
    End Sub

    ' The key (Codigo) first, then the fields in the screen's order.
    Private Sub OrdenControles(ByVal x As CapaUtil.zClsFoco) Handles Me.cfg_OrdenControles
        For Each c As Control In {Codigo, Nombre, Direccion, Codigo_Postal, Poblacion, Telefono1, Telefono2, Fax, E_Mail, Responsable, Observaciones}
            x.Add(c)
        Next
    End Sub

    ' The search returns the chosen code into Codigo, the key.
    Private Sub ConfigurarControles() Handles Me.cfg_ConfigurarControles
        CodigoBuscar.Cfg01_ControlEnlace = Codigo
        CodigoBuscar.Cfg02_TablaSQL = "Agencias_Transporte"
        CodigoBuscar.Cfg03_ColumnasSQL = "Codigo,Nombre,Poblacion,Telefono1"
    End Sub

End Class
