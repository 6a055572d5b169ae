Partial Public Class TerminalSettingsForm2
    Inherits CapaUtil.zFormBase

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Every field here is declared WithEvents, so a method in this class with a Handles clause
    ''' naming a field is bound to whatever control the field currently holds. Assigning a new
    ''' control moves those handlers onto it and detaches them from the old one. While a field is
    ''' Nothing, none of its handlers run. Renaming a field breaks every Handles clause and
    ''' reference that uses the old name.
    ''' </summary>
    Friend WithEvents Diseno_Comprobante_Tic_Aparc As CapaUtil.TellaNoLabelAsociado
    ''' <summary>
    ''' Three fields here are typed TellaNoEditorFecha. Any handler or caller that reads one of them
    ''' works through that editor type's members, so changing the declared type changes which events
    ''' and properties Handles clauses and callers can reach.
    ''' </summary>
    Friend WithEvents Fondo_Espera_Tiempo_Activacion As CapaUtil.TellaNoEditorFecha
    Friend WithEvents Tiempo_Bloqueo_Automatico As CapaUtil.TellaNoEditorFecha
    Friend WithEvents Tiempo_Display_Mensaje_Cortesia As CapaUtil.TellaNoEditorFecha
    ''' <summary>
    ''' CourtesyMessageButton is the only TellaNoBotonClick field in the class. The other buttons
    ''' are TellaNoBotonMto, TellaNoBotonBuscador or the framework ToolStripButton, so a handler
    ''' signature written for one of those cannot be assumed to fit it.
    ''' </summary>
    Friend WithEvents CourtesyMessageButton As CapaUtil.TellaNoBotonClick
    ''' <summary>
    ''' The controls of type System.Windows.Forms are standard framework types. The CapaUtil types
    ''' come from the library that also supplies the zFormBase base class.
    ''' </summary>
    Friend WithEvents ParkedTicketsLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' Diseno_Barra and Diseno_Comprobante_Tic_Aparc are TellaNoLabelAsociado fields with no Mto or
    ''' Buscador button declared beside them. The labels of that type in the sets further down each
    ''' have both buttons next to them.
    ''' </summary>
    Friend WithEvents Diseno_Barra As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Activar_Diseno_Barra As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Referencia_TicAparcado As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents AlRecuperar_TicAparcado As CapaUtil.TellaNoEditorOption
    Friend WithEvents RecoveryLabel As System.Windows.Forms.Label
    Friend WithEvents LblReferencia_TicAparcado As System.Windows.Forms.Label
    Friend WithEvents ReferenceLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' Declaration order in this region has no effect on layout, tab order or which GroupBox holds
    ''' which control. In Windows Forms those come from each control's properties and from the
    ''' Controls collection it is added to.
    ''' </summary>
    Friend WithEvents GroupBox26 As System.Windows.Forms.GroupBox
    Friend WithEvents Exportar_Datos_Cierre_Dia As CapaUtil.TellaNoEditorCheck
    Friend WithEvents ParkedTicketsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents Activar_FastFood_Auto As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Activar_Menus_Auto As CapaUtil.TellaNoEditorCheck
    Friend WithEvents GroupBox19 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The seven sets BarDesign, Printer, Template, Grouping, Price, ExportTemplate and
    ''' Regularization each declare exactly one TellaNoBotonMto, one TellaNoBotonBuscador and one
    ''' TellaNoLabelAsociado, always in that order.
    ''' </summary>
    Friend WithEvents BarDesignButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents BarDesignSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents BarDesignLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents BarDesignNumericEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents BarDesignSecondNumeric As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PrinterMtoButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents PrinterSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents PrinterLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents LblImpresora_Comprobante_TicMesas As System.Windows.Forms.Label
    Friend WithEvents LblImpresora_Tickets_Mesas As System.Windows.Forms.Label
    Friend WithEvents Actualizar_Almacen_En_Cierre As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Enviar_Datos_Comunicaciones_Cierre As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Enviar_Datos_Por_Red_AlCierre As CapaUtil.TellaNoEditorCheck
    Friend WithEvents ClosingGroup As System.Windows.Forms.GroupBox
    Friend WithEvents Apagar_Ordenador As CapaUtil.TellaNoEditorOption
    Friend WithEvents Control_Empleados As CapaUtil.TellaNoEditorCheck
    ''' <summary>
    ''' Numeracion_Informes is a numeric editor, Hora_Informes a check editor and
    ''' Informes_Codigo_Desc an option editor. Code reading or setting them must use the members of
    ''' each distinct type rather than treat them alike.
    ''' </summary>
    Friend WithEvents Numeracion_Informes As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Hora_Informes As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Informes_Codigo_Desc As CapaUtil.TellaNoEditorOption
    Friend WithEvents Codigo_Plantilla_Com As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents TemplateMtoButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents TemplateSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents TemplateLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Con_Dto_Linea As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Con_Suplementos As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Tipo_Agrupacion As CapaUtil.TellaNoEditorOption
    Friend WithEvents GroupingMtoButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents GroupingSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents GroupingLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Depar_Defecto_Suplementos As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Tipo_Precio_Regalo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Tipo_Precio_SDO As CapaUtil.TellaNoEditorNumerico
    ''' <summary>
    ''' OptionsToolStrip is a CapaUtil strip, while SaveToolStripButton is the framework
    ''' ToolStripButton. WithEvents works on the button even though it is a component rather than a
    ''' Control, since WithEvents only needs the declared type to expose events.
    ''' </summary>
    Friend WithEvents OptionsToolStrip As CapaUtil.TellaNoToolStrip
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PriceMtoButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents PriceSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents PriceLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents GiftLabel As System.Windows.Forms.Label
    Friend WithEvents Forma_Pago_Directo_Tarjeta As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Pago_Directo As CapaUtil.TellaNoEditorOption
    Friend WithEvents SaveToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Pedir_Motivo_Anulaciones As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Pedir_Motivo_Abonos As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Empleados_Solo_Con_Dispositivo As CapaUtil.TellaNoEditorCheck
    Friend WithEvents lb_export_auto As System.Windows.Forms.Label
    ''' <summary>
    ''' Codigo_Plantilla_Com and Codigo_Plantilla_Export_Datos are both numeric editors declared
    ''' next to a Mto, Buscador and associated-label set. The declarations alone do not link an
    ''' editor to the set beside it.
    ''' </summary>
    Friend WithEvents Codigo_Plantilla_Export_Datos As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents ExportTemplateMtoButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents ExportTemplateSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents ExportTemplateLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Depar_Defecto_SuplementosLabel As System.Windows.Forms.Label
    Friend WithEvents Terminal_Destino_RegaloLabel As System.Windows.Forms.Label
    Friend WithEvents Tipo_Precio_RegaloLabel As System.Windows.Forms.Label
    Friend WithEvents Tipo_Precio_SDOLabel As System.Windows.Forms.Label
    Friend WithEvents RegularizationMtoButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents RegularizationSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents RegularizationAssocLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents LblMotivo_Regularizacion As System.Windows.Forms.Label
    Friend WithEvents Motivo_Regularizacion As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents RegularizationGroup As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The Nombre_Precio fields are declared in the order 5, 4, 3, 2 and then 1 after Label4. This
    ''' order has no bearing on display, so code that handles them by number must name each field
    ''' explicitly.
    ''' </summary>
    Friend WithEvents Nombre_Precio5 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Nombre_Precio4 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Nombre_Precio3 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Nombre_Precio2 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Nombre_Precio1 As CapaUtil.TellaNoEditorTexto
    ''' <summary>
    ''' Label8, Label7 and Label6 end the list with generic names. As with Label1, Label3 and
    ''' Label4, nothing in these declarations ties them to a particular editor, so their meaning
    ''' comes only from the text and position assigned to them.
    ''' </summary>
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
#End Region

End Class
