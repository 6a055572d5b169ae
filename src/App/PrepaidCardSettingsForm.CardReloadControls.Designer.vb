Partial Class PrepaidCardSettingsForm
    Inherits CapaUtil.zFormBase

    Friend WithEvents ReloadCardsButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Descripcion_RecargaTarjetas As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Activar_RecargaTarjetas As CapaUtil.TellaNoEditorCheck
    Friend WithEvents ReloadCardsLabel As System.Windows.Forms.Label
    Friend WithEvents AlContado_DisponibleParaRecargaTarjeta As CapaUtil.TellaNoEditorCheck
    Friend WithEvents ConTarjeta_DisponibleParaRecargaTarjeta As CapaUtil.TellaNoEditorCheck
    Friend WithEvents PrepaidPaymentTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents Ruta_Grafico_Pago_TarjetaPrepago As CapaUtil.TellaNoEditorTexto
    Friend WithEvents PrepaidPaymentLabel As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents ImageSubtitleButton As CapaUtil.BotonImagenYSubtitulo
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Color_Texto_Pago_TarjetaPrepago As CapaUtil.TellaNoEditorColor
    Friend WithEvents CerrarDoc_TarjetaPrepago As CapaUtil.TellaNoEditorCheck
    Friend WithEvents ClearButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ConfirmButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents AssociatedLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents MaintenanceButton2 As CapaUtil.TellaNoBotonMto
    Friend WithEvents SearchButton2 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents FormaPago_TarjetaPrepago As CapaUtil.TellaNoEditorNumerico

End Class
