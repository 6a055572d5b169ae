Imports CapaUtil
Imports AxWMPLib
Imports CapaRecursos
Imports CapaDatosCocina
Partial Class FormConfiguracionMonitor

    Inherits CapaUtil.zFormBase

    Friend WithEvents DsConfigCocina As CapaDatosCocina.DsConfigCocina
    Friend WithEvents NivelPlatosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents NivelPlatosTellaNoGrid As CapaUtil.TellaNoGrid
    Friend WithEvents ConfiguracionMonitorBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ComportamientoCambiosUltraOptionSet As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents MostarResumenTellaNoEditorCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents BorrarMesasFacturadasTellaNoEditorCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents ComportamientoAlServirUltimaLineaUltraOptionSet As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents BotonSonidoComandaNueva As CapaRecursos.BotonNaranja
    Friend WithEvents BotonSonidoComandaModificada As CapaRecursos.BotonNaranja
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents RutaSonidoModificacionComandaLabel As System.Windows.Forms.Label
    Friend WithEvents RutaSonidoNuevaComandaLabel As System.Windows.Forms.Label
    Friend WithEvents OpenFileSonido As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ToolTipSonidos As System.Windows.Forms.ToolTip
    Friend WithEvents AxWindowsMediaPlayer As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents GroupBoxNumeroComandas As System.Windows.Forms.GroupBox
    Friend WithEvents RutaSonidoAvisoLabel As System.Windows.Forms.Label
    Friend WithEvents BotonSonidoAviso As CapaRecursos.BotonNaranja
    Friend WithEvents ColorPorNivelEnSublineasTellaNoEditorCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents ColorPorNivelTellaNoEditorCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents MostrarCabeceraDeNivelTellaNoEditorCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents ExpandirResumenTellaNoEditorCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents UltraOptionSetNumeracioVisible As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBoxOrdenacion As System.Windows.Forms.GroupBox
    Friend WithEvents UltraOptionSetOrdenacion As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents EstadoLineaCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents MostrarNoCantadasEnResumen As CapaUtil.TellaNoEditorCheck
    Friend WithEvents TellaNoPestanya1 As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents NumColumnasEnPantallaTellaNoEditorNumerico As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents NumFilasEnPantallaTellaNoEditorNumerico As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents CodigoTellaNoEditorNumerico As CapaUtil.TellaNoEditorCodigo
    Friend WithEvents UltraTabPageControl3 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents ConexionesTellaNoGrid As CapaUtil.TellaNoGrid
    Friend WithEvents ConexionesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AvisoTPVEmpleadoEnvioUltraOptionSet As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents AvisoTPVMomentoEnvíoUltraOptionSet As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents EnvioAvisosGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents DireccionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ActivaTellaNoEditorCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents ConexionEntregaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents NombreParaTPVCMtoEditorTexto As CapaUtil.TellaNoEditorTexto
    Friend WithEvents MonitorEntregaProbarButton As System.Windows.Forms.Button
    Friend WithEvents MonirEntregaPruebasButton As System.Windows.Forms.Button
    Friend WithEvents ComandasSDO_MonitorEntregas As CapaUtil.TellaNoEditorCheck
End Class
