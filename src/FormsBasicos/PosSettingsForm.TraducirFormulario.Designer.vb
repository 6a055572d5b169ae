Imports CapaUtil.Utilidades.ZOrdering
Imports CapaUtil.Utilidades
Imports CapaUtil.FuncionesGlobales

Partial Class PosSettingsForm
    Inherits CapaUtil.zFormBase

    Friend WithEvents Impresora_Fra_RectificativasLabel As System.Windows.Forms.Label
    Friend WithEvents AlbaranesPrinterEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents AlbaranesPrinterButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents ImpreAlbaranesBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents AlbaranesPrinterLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents LblImpresora_Albaranes As System.Windows.Forms.Label
    Friend WithEvents AlbaranesSecondEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents AlbaranesSecondButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents AlbaranesSecondSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents AlbaranesSecondLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents LblImpresora_Facturas As System.Windows.Forms.Label
    Friend WithEvents FacturasPrinterEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents FacturasCopiesEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents FacturasCopiesButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents FacturasCopiesSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents FacturasCopiesLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents FacturasExtraButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents FacturasExtraSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents FacturasExtraLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents FacturasExtraEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Enviar_Datos_Red_Cierre_Turno As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Enviar_Datos_Comunicaciones_Cierre_Turno As CapaUtil.TellaNoEditorCheck
    Friend WithEvents ShiftClosingTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents ShiftClosingGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ShiftClosingButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents ShiftClosingSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents ShiftClosingLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents ShiftClosingInfoLabel As System.Windows.Forms.Label
    Friend WithEvents Salon_Defecto As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Trabajar_ConTodosLosSalones As CapaUtil.TellaNoEditorCheck
    Friend WithEvents RoomsButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents RoomsSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents RoomsLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents RoomsExtraButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents RoomsExtraSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents RoomsExtraLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents RoomsThirdButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents RoomsThirdSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents RoomsThirdLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents RoomsFourthButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents RoomsFourthSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents RoomsFourthLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents RoomsFifthButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents RoomsFifthSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents RoomsFifthLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Salon_Utilizable5 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Salon_Utilizable4 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Salon_Utilizable3 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Salon_Utilizable2 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Salon_Utilizable1 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Multiseleccion_Lineas As CapaUtil.TellaNoEditorCheck
    Friend WithEvents MultiselectionGroup As System.Windows.Forms.GroupBox
    Friend WithEvents MultiselectionButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents MultiselectionSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents MultiselectionLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Perfil_ColoresTPV As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents GroupBox43 As System.Windows.Forms.GroupBox
    Friend WithEvents Perfil_SuTurno As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PerfilSuTurnoLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents PerfilSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents VisualizarOpcion_EnviosEmail As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Obligatorio_EntrarComensales As CapaUtil.TellaNoEditorCheck
    Friend WithEvents ComensalesButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents ComensalesSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents ComensalesLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents ComensalesEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents ComensalesSecondButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents Esperar_Avisos_Jalsavelnda As CapaUtil.TellaNoEditorCheck
    Friend WithEvents GroupBox37 As System.Windows.Forms.GroupBox
    Friend WithEvents Activar_Segunda_Pantalla As CapaUtil.TellaNoEditorCheck
    Friend WithEvents SegundaPantallaLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Codigo_Segunda_PantallaLabel As System.Windows.Forms.Label
    Friend WithEvents SegundaPantallaBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Codigo_Segunda_Pantalla As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents TicketsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents AvisarSiClienteConTicketsPendientes As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Pedir_Motivo_AnulacionesComprobante As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Pedir_Motivo_AnulacionesCocina As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Label13 As System.Windows.Forms.Label

End Class
