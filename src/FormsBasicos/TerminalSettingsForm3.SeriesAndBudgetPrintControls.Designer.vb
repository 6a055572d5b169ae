Partial Class TerminalSettingsForm3
    Inherits CapaUtil.zFormBase

    Friend WithEvents SerieRegaloBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SerieRegaloClickButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents SerieRegaloMto As CapaUtil.TellaNoBotonMto
    Friend WithEvents SerieRegalo As CapaUtil.TellaNoEditorTexto
    Friend WithEvents SerieRegaloSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents SerieRegaloLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents SerieAbonosClickButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents SerieAbonosMto As CapaUtil.TellaNoBotonMto
    Friend WithEvents SerieAbonos As CapaUtil.TellaNoEditorTexto
    Friend WithEvents SerieAbonosSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents SerieAbonosLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents SerieNuevoClienteClickButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents SerieNuevoClienteMto As CapaUtil.TellaNoBotonMto
    Friend WithEvents SerieNuevoClienteEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents SerieNuevoClienteSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents SerieNuevoClienteAssociatedLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents PaymentErrorsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PaymentErrorsMto As CapaUtil.TellaNoBotonMto
    Friend WithEvents PaymentErrorsSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents ZlbFpErrores As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents FormaPago_ParaErrores As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PaymentHeaderLabel As System.Windows.Forms.Label
    Friend WithEvents GroupBox37 As System.Windows.Forms.GroupBox
    Friend WithEvents AbrirCajonDespuesDeCerrar As CapaUtil.TellaNoEditorCheck
    Friend WithEvents OpcionParaCerrarAlCobrar As CapaUtil.TellaNoEditorOption
    Friend WithEvents No_Cerrar_Dias_Si_Tickets_Aparcados As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents CloseDrawerButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ParkedTicketsGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents ParkedTicketsButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ParkedTicketsOptionButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Diseno_PresupuestosTpv As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents BudgetsTpvTitleLabel As System.Windows.Forms.Label
    Friend WithEvents BudgetsTpvMto As CapaUtil.TellaNoBotonMto
    Friend WithEvents BudgetsTpvSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents BudgetsTpvAssociatedLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents ImpAux_PresupuestosTpv As CapaUtil.TellaNoEditorNumerico
End Class
