Partial Class PosSettingsForm2
    Inherits CapaUtil.zFormBase

    Friend WithEvents CodigoPlantillaComButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents CodigoPlantillaComSearch As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents CodigoPlantillaComLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents TipoAgrupacionButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents TipoAgrupacionSearch As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents TipoAgrupacionLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents MtoToolStrip As CapaUtil.TellaNoToolStrip
    Friend WithEvents PagoDirectoToolButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents CodigoPlantillaExportButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents CodigoPlantillaExportSearch As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents CodigoPlantillaExportLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents TerminalDestinoRegaloCaption As System.Windows.Forms.Label
    Friend WithEvents MotivoRegularizacionButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents MotivoRegularizacionSearch As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents MotivoRegularizacionLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents FormaPago7Button As Global.CapaUtil.TellaNoBotonMto
    Friend WithEvents FormaPago7Search As Global.CapaUtil.TellaNoBotonBuscador
    Friend WithEvents FormaPago7Label2 As Global.CapaUtil.TellaNoLabelAsociado
    Friend WithEvents FormaPago6Button As Global.CapaUtil.TellaNoBotonMto
    Friend WithEvents FormaPago6Search As Global.CapaUtil.TellaNoBotonBuscador
    Friend WithEvents FormaPago6Label2 As Global.CapaUtil.TellaNoLabelAsociado
    Friend WithEvents FormaPago5Button As Global.CapaUtil.TellaNoBotonMto
    Friend WithEvents FormaPago5Search As Global.CapaUtil.TellaNoBotonBuscador
    Friend WithEvents FormaPago5Label2 As Global.CapaUtil.TellaNoLabelAsociado
    Friend WithEvents ComuTermButton As Global.CapaUtil.TellaNoBotonMto
    Friend WithEvents ComuTermSearch As Global.CapaUtil.TellaNoBotonBuscador
    Friend WithEvents ComunicacionesCaption As Global.System.Windows.Forms.Label
    Friend WithEvents CodigoComunicacionesButton As Global.CapaUtil.TellaNoBotonMto
    Friend WithEvents CodigoComunicacionesSearch As Global.CapaUtil.TellaNoBotonBuscador
    Friend WithEvents CodigoComunicacionesLabel As Global.CapaUtil.TellaNoLabelAsociado
End Class
