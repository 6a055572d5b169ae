Imports CapaDatos
Imports CapaUtil
Imports Infragistics.Win.UltraWinGrid

Partial Public Class TerminalConfigForm
    Inherits zFormBase

#Region " Windows Form Designer generated code "
    ''' <summary>
    ''' Every control here is declared WithEvents, so handlers can attach to it with a Handles
    ''' clause. Assigning a different instance to one of these fields moves those handlers to the
    ''' new control, and setting a field to Nothing detaches them. Friend access lets any code in
    ''' the same assembly reach these fields, so renaming one affects more than this class.
    ''' </summary>
    Friend WithEvents bsDatos1 As System.Windows.Forms.BindingSource
    Friend WithEvents bsDatos2 As System.Windows.Forms.BindingSource
    Friend WithEvents bsDatos3 As System.Windows.Forms.BindingSource
    Friend WithEvents bsDatos4 As System.Windows.Forms.BindingSource
    Friend WithEvents bsDatos5 As System.Windows.Forms.BindingSource
    Friend WithEvents bsDatos6 As System.Windows.Forms.BindingSource
    Friend WithEvents bsDatos7 As System.Windows.Forms.BindingSource
    Friend WithEvents bsDatos8 As System.Windows.Forms.BindingSource
    Friend WithEvents bsDatos9 As System.Windows.Forms.BindingSource
    Friend WithEvents bsDatos10 As System.Windows.Forms.BindingSource
    Friend WithEvents bsDatos11 As System.Windows.Forms.BindingSource
    Friend WithEvents bsDatos12 As System.Windows.Forms.BindingSource
    Friend WithEvents bsDatos13 As System.Windows.Forms.BindingSource
    Friend WithEvents bsDatos14 As System.Windows.Forms.BindingSource
    Friend WithEvents bsDatos15 As System.Windows.Forms.BindingSource
    Friend WithEvents bsDatos16 As System.Windows.Forms.BindingSource
    Friend WithEvents bsDatos17 As System.Windows.Forms.BindingSource
    Friend WithEvents Series1SearchButton As CapaUtil.TellaNoBotonBuscador
    ''' <summary>
    ''' BindControls registers it with the default type, right before TicketCopiesEditor and
    ''' ReceiptCopiesEditor. The series and its printer editors are paired only by that order of Add
    ''' calls, not by anything in this declaration.
    ''' </summary>
    Friend WithEvents Series1Editor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Series1Label As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Series2SearchButton As CapaUtil.TellaNoBotonBuscador
    ''' <summary>
    ''' BindControls uses the same pattern as for Series1Editor: it adds this editor and then
    ''' NumberingEditor and RepeatMaxEditor, both numeric with third argument 0 and the restriction
    ''' zrDescuento.
    ''' </summary>
    Friend WithEvents Series2Editor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Series2Label As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Series1MtoButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents Series2MtoButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents DisplayMtoButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents DisplaySearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents DisplayLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents ReportsMtoButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents ReportsSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents ReportsLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents DrawerMtoButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents DrawerSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents ZlbCajon As CapaUtil.TellaNoLabelAsociado
    ''' <summary>
    ''' TraducirFormulario sets its text to Traduc(2027) after the base translation has run, so any
    ''' text assigned in the designer is replaced when the form is translated.
    ''' </summary>
    Friend WithEvents LblImpresora_Display As System.Windows.Forms.Label
    ''' <summary>
    ''' BindControls registers it with the default type and third argument 0, as it does
    ''' Impresora_Informes and Impresora_Cajon below.
    ''' </summary>
    Friend WithEvents Impresora_Display As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents LblImpresora_Informes As System.Windows.Forms.Label
    Friend WithEvents Impresora_Informes As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents LblImpresora_Cajon As System.Windows.Forms.Label
    Friend WithEvents Impresora_Cajon As CapaUtil.TellaNoEditorNumerico
    ''' <summary>
    ''' TraducirFormulario gives both Label22 and Label24 Traduc(22041), so after translation they
    ''' show the same caption. Giving them different texts means changing that method, not the
    ''' designer.
    ''' </summary>
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents bsDatos18 As System.Windows.Forms.BindingSource
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents btnClick1 As CapaUtil.TellaNoBotonClick
    Friend WithEvents btnClick2 As CapaUtil.TellaNoBotonClick
    Friend WithEvents bsDatos19 As System.Windows.Forms.BindingSource
    Friend WithEvents bsDatos20 As System.Windows.Forms.BindingSource
    Friend WithEvents bsDatos21 As System.Windows.Forms.BindingSource
    Friend WithEvents bsDatos22 As System.Windows.Forms.BindingSource
    Friend WithEvents gbGrupo1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnClick3 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ExtraPrinterMaintenanceButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents lblTexto1 As System.Windows.Forms.Label
    Friend WithEvents RectifyingSeriesSearchButton As CapaUtil.TellaNoBotonBuscador
    ''' <summary>
    ''' BindControls adds it third among the series editors and follows it only with
    ''' Impresora_Fra_Rectificativas, while each of the other two series gets two printer editors.
    ''' </summary>
    Friend WithEvents RectifyingSeriesEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblSerieRectificativa As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents RectifyingSeriesMtoButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents ExtraPrinterLookupButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents ExtraPrinterLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Impresora_Fra_RectificativasLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' BindControls registers it as Numerico with third argument 0 and zrDescuento. Its label,
    ''' Impresora_Fra_RectificativasLabel, gets Traduc(2029).
    ''' </summary>
    Friend WithEvents Impresora_Fra_Rectificativas As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents gbGrupo2 As System.Windows.Forms.GroupBox
    Friend WithEvents MaxiScreenSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents MaxiScreenLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents WaiterMtoButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents WaiterSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents WaiterLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents LblMaxiPantalla_Defecto As System.Windows.Forms.Label
    ''' <summary>
    ''' BindControls registers it with third argument 0, unlike Camarero_Defecto below, which it
    ''' adds with no extra arguments.
    ''' </summary>
    Friend WithEvents MaxiPantalla_Defecto As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents LblCamarero_Defecto As System.Windows.Forms.Label
    Friend WithEvents Camarero_Defecto As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents LblDescuento As System.Windows.Forms.Label
    ''' <summary>
    ''' BindControls registers it with TipoRes.Porcentaje, and LblDescuento gets " %" appended to
    ''' Traduc(1723). A change to either one leaves the other as it is.
    ''' </summary>
    Friend WithEvents Descuento As CapaUtil.TellaNoEditorNumerico
    ''' <summary>
    ''' Its caption, Traduc(23067), and that of No_Cerrar_Dia_Si_Mesa_Con_Saldo, Traduc(23068), are
    ''' set near the end of TraducirFormulario, well after the shift-closing check boxes get theirs.
    ''' BindControls registers both with no extra arguments.
    ''' </summary>
    Friend WithEvents No_Cerrar_Dias_Si_Tickets_Aparcados As CapaUtil.TellaNoEditorCheck
    Friend WithEvents No_Cerrar_Dia_Si_Mesa_Con_Saldo As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Con_Dto_Linea As CapaUtil.TellaNoEditorCheck
    Friend WithEvents No_Cerrar_Turno_Si_Tickets_Aparcados As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Imprimir_Ticket As CapaUtil.TellaNoEditorCheck
    Friend WithEvents No_Cerrar_Turno_Si_Mesa_Con_Saldo As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Entrada_Deposito As CapaUtil.TellaNoEditorCheck
    ''' <summary>
    ''' This is an option editor, not a check box. BindControls registers it with third argument 1,
    ''' and TraducirFormulario sets DisplayText on items 0 and 1, so it must keep at least two
    ''' items.
    ''' </summary>
    Friend WithEvents Cantidad_Sola As CapaUtil.TellaNoEditorOption
    Friend WithEvents Control_Empleados As CapaUtil.TellaNoEditorCheck
    Friend WithEvents No_Permitir_Cambio_Empleado_Por_Operacion As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Recuperar_Empleado_Ultima_Linea As CapaUtil.TellaNoEditorCheck
    Friend WithEvents gbGrupo3 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' BindControls makes sure band 0 has a Descripcion column, then registers the grid as
    ''' GridEditable along with five of its columns. The Turno lookup fills Descripcion, so removing
    ''' that column from the designer layout is undone only by that check.
    ''' </summary>
    Friend WithEvents ShiftsGrid As CapaUtil.TellaNoGrid
    ''' <summary>
    ''' Its caption is Traduc(1426), set in TraducirFormulario after the base translation, so that
    ''' text wins over any assigned earlier.
    ''' </summary>
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Row0MtoButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents Row0SearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Row0Label As CapaUtil.TellaNoLabelAsociado
#End Region

End Class
