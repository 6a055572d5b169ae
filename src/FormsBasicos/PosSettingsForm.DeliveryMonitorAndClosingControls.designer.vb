Partial Class PosSettingsForm
    Inherits CapaUtil.zFormBase

    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Direccion_MonitorDeEntrega As CapaUtil.TellaNoEditorTexto
    Friend WithEvents MonitorDeEntrega_Activo As CapaUtil.TellaNoEditorCheck
    Friend WithEvents GroupBoxAvisosMesas As System.Windows.Forms.GroupBox
    Friend WithEvents AvisoMesas_MonitorDeEntrega As CapaUtil.TellaNoEditorOption
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents AvisoBarra_MonitorDeEntrega As CapaUtil.TellaNoEditorOption
    Friend WithEvents MonitorBotonMto As CapaUtil.TellaNoBotonMto
    Friend WithEvents MonitorBotonBuscador As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents ZlbFpErrores As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents FormaPago_ParaErrores As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents LabelFormaPago As System.Windows.Forms.Label
    Friend WithEvents GroupBoxCierreCobro As System.Windows.Forms.GroupBox
    Friend WithEvents OpcionParaCerrarAlCobrar As CapaUtil.TellaNoEditorOption
    Friend WithEvents AbrirCajonDespuesDeCerrar As CapaUtil.TellaNoEditorCheck
    Friend WithEvents DesactivarPagoDirectoConsumoPersonal As CapaUtil.TellaNoEditorCheck
    Friend WithEvents No_Cerrar_Turno_Si_Tickets_SDO_Pendientes As CapaUtil.TellaNoEditorCheck
    Friend WithEvents No_Cerrar_Dia_Si_Tickets_SDO_Pendientes As CapaUtil.TellaNoEditorCheck
    Friend WithEvents No_Cerrar_Dias_Si_Tickets_Aparcados As CapaUtil.TellaNoEditorCheck
    Friend WithEvents No_Cerrar_Dia_Si_Mesa_Con_Saldo As CapaUtil.TellaNoEditorCheck
    Friend WithEvents GroupBox45 As System.Windows.Forms.GroupBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents BotonClickAbrirCajon As CapaUtil.TellaNoBotonClick
    Friend WithEvents BotonMtoTurno As CapaUtil.TellaNoBotonMto
    Friend WithEvents EditorTextoTurno As CapaUtil.TellaNoEditorTexto
    Friend WithEvents BotonBuscadorTurno As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents LabelAsociadoTurno As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents OrigenDatosTurno As System.Windows.Forms.BindingSource
    Friend WithEvents VisualizarEtiquetaComprobanteEnTpv As CapaUtil.TellaNoEditorCheck
    Friend WithEvents BotonClickDia As CapaUtil.TellaNoBotonClick
    Friend WithEvents LabelDiaCierre As Label
    Friend WithEvents GroupBoxDiaCierre As GroupBox
    Friend WithEvents LabelMesasPendientes As Label
    Friend WithEvents BotonMtoMesas As CapaUtil.TellaNoBotonMto
    Friend WithEvents BotonBuscadorMesas As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents LabelAsociadoMesas As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Label46 As Label
    Friend WithEvents ImpAux_PresupuestosTpv As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents BotonClickImpresion As CapaUtil.TellaNoBotonClick
    Friend WithEvents BotonClickPresupuestos As CapaUtil.TellaNoBotonClick
    Friend WithEvents Diseno_PresupuestosTpv As CapaUtil.TellaNoLabelAsociado
End Class
