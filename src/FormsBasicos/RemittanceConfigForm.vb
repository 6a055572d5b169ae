''' <summary>
''' Every editor binds through ConfigBindingSource to a Config_RemesasHos column.
''' </summary>
Public Class RemittanceConfigForm

    ''' <summary>
    ''' The screen edits the remittance configurations (CapaDatosProcesos's RemittanceConfigRecord) over its DataSet.
    ''' </summary>
    Private Sub ActivarTabla(ByVal c As CapaUtil.zFormBase.zClsMtoCfgForm) Handles Me.cfg_ActivarTabla
        c.Ref_Mto = New CapaDatosProcesos.RemittanceConfigRecord
        c.Ref_DataSet = RemittanceConfigData
        c.AddBs(ConfigBindingSource)
    End Sub

    ' The key (Codigo) first, then the fields in the screen's tab order.
    Private Sub OrdenControles(ByVal x As CapaUtil.zClsFoco) Handles Me.cfg_OrdenControles
        For Each c As Control In {Codigo, Nombre_Presentador, Nif_Presentandor, Nombre_Ordenante, Nif_Ordenante, Cta_Bancaria_Ingreso, Sufijo_Facturacion,
                                  Forma_De_Pago, Terminal, BIC, Cuenta_IBAN, Codigo_Pais, Tipo_Mandato, Persona_Juridica_Fisica, Disenyo_RecibosSEPA}
            x.Add(c)
        Next
    End Sub

End Class
