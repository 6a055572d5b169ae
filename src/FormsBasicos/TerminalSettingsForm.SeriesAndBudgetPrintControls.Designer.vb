#Region " Código generado por el Diseñador de Windows Forms "

Partial Class TerminalSettingsForm
    Inherits CapaUtil.zFormBase

    Friend WithEvents AbonosButtonClick As CapaUtil.TellaNoBotonClick
    Friend WithEvents AbonosAuxButtonClick As CapaUtil.TellaNoBotonClick
    Friend WithEvents SerieAbonosMto As CapaUtil.TellaNoBotonMto
    Friend WithEvents RegaloButtonClick As CapaUtil.TellaNoBotonClick
    Friend WithEvents SerieRegaloMto As CapaUtil.TellaNoBotonMto
    Friend WithEvents NuevoClienteButtonClick As CapaUtil.TellaNoBotonClick
    Friend WithEvents SerieNuevoClienteMto As CapaUtil.TellaNoBotonMto
    Friend WithEvents AbonosTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents AbonosSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents AbonosAssociatedLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents AbonosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RegaloMtoButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents RegaloSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents ZlbFpErrores As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents FormaPago_ParaErrores As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents ErroresLabel As System.Windows.Forms.Label
    Friend WithEvents ErroresGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents AbrirCajonDespuesDeCerrar As CapaUtil.TellaNoEditorCheck
    Friend WithEvents OpcionParaCerrarAlCobrar As CapaUtil.TellaNoEditorOption
    Friend WithEvents TicketsCeroButtonClick As CapaUtil.TellaNoBotonClick
    Friend WithEvents SerieTicketsCeroMto As CapaUtil.TellaNoBotonMto
    Friend WithEvents TicketsCeroTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents TicketsCeroSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents TicketsCeroAssociatedLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents TicketsCeroBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents No_Cerrar_Dias_Si_Tickets_Aparcados As CapaUtil.TellaNoEditorCheck
    Friend WithEvents AparcadosLabel As System.Windows.Forms.Label
    Friend WithEvents AparcadosButtonClick As CapaUtil.TellaNoBotonClick
    Friend WithEvents AparcadosGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents PresupuestosButtonClick As CapaUtil.TellaNoBotonClick
    Friend WithEvents PresupuestosTpvButtonClick As CapaUtil.TellaNoBotonClick
    Friend WithEvents Diseno_PresupuestosTpv As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents PresupuestosTpvLabel As System.Windows.Forms.Label
    Friend WithEvents PresupuestosTpvMtoButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents PresupuestosTpvSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents PresupuestosTpvAssociatedLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents ImpAux_PresupuestosTpv As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PresupuestosTpvBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ImpAuxButtonClick As CapaUtil.TellaNoBotonClick
    Friend WithEvents ImpAuxMtoButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents ImpAuxSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents ImpAuxTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents ImpAuxAssociatedLabel As CapaUtil.TellaNoLabelAsociado
End Class

#End Region
