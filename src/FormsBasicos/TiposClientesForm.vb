''' <summary>
''' Partial class; controls and Tipos_Clientes bindings are set up in InitializeComponent.
''' </summary>
Public Class TiposClientesForm

    ''' <summary>
    ''' The screen edits the customer types (CapaDatosProcesos's ClientTypeEditor) over its DataSet.
    ''' </summary>
    Private Sub ActivarTabla(ByVal c As CapaUtil.zFormBase.zClsMtoCfgForm) Handles Me.cfg_ActivarTabla
        c.Ref_Mto = New CapaDatosProcesos.ClientTypeEditor
        c.Ref_DataSet = ClientTypesDataSet
        c.AddBs(ClientTypesBindingSource)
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
        CodigoBuscar.Cfg02_TablaSQL = "Tipos_Clientes"
        CodigoBuscar.Cfg03_ColumnasSQL = "Codigo,Descripcion"
    End Sub

End Class
