Partial Class CustomerEditForm
    Inherits CapaUtil.zFormBase

    Private WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents SEPA_Codigo_Mandato As CapaUtil.TellaNoEditorTexto
    Friend WithEvents SEPA_Notificar_cambio_Banco As CapaUtil.TellaNoEditorCheck
    Private WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents SEPA_Fecha_Mandato As CapaUtil.TellaNoEditorFecha
    Friend WithEvents SEPA_Comunicar_Ref_Mandato As CapaUtil.TellaNoEditorCheck
    Private WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents SEPA_Codigo_Pais As CapaUtil.TellaNoEditorTexto
    Friend WithEvents SEPA_Notificar_Cambio_Cuenta As CapaUtil.TellaNoEditorCheck
    Friend WithEvents MainToolStrip As CapaUtil.TellaNoToolStrip
    Friend WithEvents AddButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents EditButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents DeleteButton As System.Windows.Forms.ToolStripButton
    Friend Shadows WithEvents AcceptButton As System.Windows.Forms.Button
    Friend Shadows WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents BankLookupLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents DescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents RefreshButton As System.Windows.Forms.ToolStripButton
    Private WithEvents NoteLabel As System.Windows.Forms.Label
    Friend WithEvents AvisosEnAlbaranes As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Observaciones As CapaUtil.TellaNoEditorTexto
    Friend WithEvents AddressLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents AddressLookupButton As CapaUtil.TellaNoBotonBuscador
    Private WithEvents PhoneLabel As System.Windows.Forms.Label
    Friend WithEvents FaxLabel2 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents FaxLookupButton As CapaUtil.TellaNoBotonBuscador
    Private WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Serie_Venta_Tpv3 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Serie_Venta_Tpv2 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents SeriesLookupButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents TaxLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents TaxNoteLabel As System.Windows.Forms.Label
    Friend WithEvents Num_Perfil_DepArt As CapaUtil.TellaNoEditorNumerico
    Private WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Fecha_CaducidadTarjeta As CapaUtil.TellaNoEditorFecha
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Motivo_Cliente_Inactivo As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Cliente_Inactivo As CapaUtil.TellaNoEditorCheck
    Friend WithEvents ExportButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Numero_Identificacion_Local_TarjetasPrepago As CapaUtil.TellaNoEditorTexto
    Friend WithEvents PrepaidCardLabel As System.Windows.Forms.Label
    Private WithEvents TypeLabel As System.Windows.Forms.Label
    Friend WithEvents TipoDocumento_Cliente As CapaUtil.TellaNoEditorCombo
    Private WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents CodigoAlternativoCliente As CapaUtil.TellaNoEditorTexto
    Private WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents CodigoPaisResidencia_Cliente As CapaUtil.TellaNoEditorCombo
    Private WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Fecha_Nacimiento As CapaUtil.TellaNoEditorFecha
    Friend WithEvents PrintButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tipo_Cliente As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Codigo_Agencia_Transporte As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Tarifa_Cliente As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents TarifaBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Codigo_Iva As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Zona As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Forma_Pago As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Tipo_Remesa As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Codigo_Postal As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Codigo_Postal_Envio As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Codigo_Postal_Trazabilidad As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Nombre_Fiscal_Largo As CapaUtil.TellaNoEditorTexto

End Class
