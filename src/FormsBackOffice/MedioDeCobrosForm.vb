Partial Public Class MedioDeCobrosForm

    ''' <summary>
    ''' The screen edits the collection media (CapaDatosProcesos's PaymentMediumRecord) over its DataSet.
    ''' </summary>
    Private Sub ActivarTabla(ByVal c As CapaUtil.zFormBase.zClsMtoCfgForm) Handles Me.cfg_ActivarTabla
        c.Ref_Mto = New CapaDatosProcesos.PaymentMediumRecord
        c.Ref_DataSet = DsMedioDeCobros
        c.AddBs(MedioDeCobrosBindingSource)
    End Sub

    ' The key (Codigo) first, then the fields in the screen's tab order.
    Private Sub OrdenControles(ByVal x As CapaUtil.zClsFoco) Handles Me.cfg_OrdenControles
        For Each c As Control In {Codigo, Descripcion, Cuenta_Contable, Nombre_Presentador, Nif_Presentandor, Nombre_Ordenante, Nif_Ordenante,
                                  Cta_Bancaria_Ingreso, Sufijo_Facturacion, Codigo_Pais, Cuenta_IBAN, BIC, Tipo_Mandato, Persona_Juridica_Fisica}
            x.Add(c)
        Next
    End Sub

    ' The search returns the chosen code into Codigo, the key.
    Private Sub ConfigurarControles() Handles Me.cfg_ConfigurarControles
        CodigoBuscar.Cfg01_ControlEnlace = Codigo
        CodigoBuscar.Cfg02_TablaSQL = "MedioDeCobros"
        CodigoBuscar.Cfg03_ColumnasSQL = "Codigo,Descripcion,Cuenta_Contable"
    End Sub

End Class
