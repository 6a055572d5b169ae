Partial Class ArticleOffersForm
    Inherits CapaUtil.zFormBase
    ''' <summary>
    ''' Every control here is declared WithEvents, so a Handles clause in this class binds to the
    ''' field, not to one control instance. Renaming a field breaks those clauses. Assigning another
    ''' control to the field moves its handlers to the new instance, and setting it to Nothing
    ''' detaches them.
    ''' </summary>
    Friend WithEvents Precio_ModificableTellaNoEditorCheck As CapaUtil.TellaNoEditorCheck
    ''' <summary>
    ''' These fields are Nothing until a control is assigned to them. Any code that touches an
    ''' editor, label or tab before then throws a NullReferenceException.
    ''' </summary>
    Friend WithEvents OffersTab As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    ''' <summary>
    ''' GroupBox19 and GroupBox20 are numbered rather than named after their contents. Declaring a
    ''' field here sets nothing about where the box appears, its parent or its tab order. Those come
    ''' from how the control is added to a Controls collection and from its properties.
    ''' </summary>
    Friend WithEvents GroupBox19 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Coste_Manual and Activar_Coste_Manual_En_Ventas share a name stem but have different types,
    ''' numeric editor and check editor. Nothing in these declarations links the check's state to
    ''' whether the number is used.
    ''' </summary>
    Friend WithEvents Coste_Manual As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Activar_Coste_Manual_En_Ventas As CapaUtil.TellaNoEditorCheck
    ''' <summary>
    ''' OffersTab and DiscountsTab are Infragistics tab page controls. Each is the content area of
    ''' one tab. A page shows only after it is attached to an UltraTabControl, which no field here
    ''' does by itself.
    ''' </summary>
    Friend WithEvents DiscountsTab As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    ''' <summary>
    ''' Friend access lets any code in the same assembly reach these controls directly. Renaming,
    ''' retyping or removing one can therefore break callers outside this class, not only code
    ''' inside it.
    ''' </summary>
    Friend WithEvents OffersGroupBox As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The GroupBox fields are layout containers that hold no editable value. Moving an editor
    ''' between them changes its parent, so code that walks a box's Controls collection would then
    ''' find a different set of editors.
    ''' </summary>
    Friend WithEvents DiscountGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents PvpGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents CostGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents PromotionGroupBox As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Fecha_Final_Oferta and Fecha_Inicial_Oferta are both TellaNoEditorFecha. The declarations
    ''' place no ordering rule between the two dates.
    ''' </summary>
    Friend WithEvents Fecha_Final_Oferta As CapaUtil.TellaNoEditorFecha
    Friend WithEvents Fecha_Inicial_Oferta As CapaUtil.TellaNoEditorFecha
    ''' <summary>
    ''' Tipo_Oferta_Activa and Oferta3_TipoPrecio_Primeras are the two TellaNoEditorOption fields in
    ''' this class.
    ''' </summary>
    Friend WithEvents Tipo_Oferta_Activa As CapaUtil.TellaNoEditorOption
    ''' <summary>
    ''' The Oferta1 to Oferta4 prefixes group editors by name only. All of them are numeric except
    ''' Oferta2_Descrip_Regalo, a text editor, so code that reads these values as numbers must treat
    ''' that one separately.
    ''' </summary>
    Friend WithEvents Oferta1_Dto As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Oferta1_Precio As CapaUtil.TellaNoEditorNumerico
    ''' <summary>
    ''' ArticleSearchButton, PromotionSearchButton and DiscountSearchButton are the three
    ''' TellaNoBotonBuscador fields. Each has a TellaNoLabelAsociado with a matching name prefix,
    ''' but any link between a button and its label is made outside these declarations.
    ''' </summary>
    Friend WithEvents ArticleSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Oferta2_Descrip_Regalo As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Oferta2_Plu_Regalo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Oferta2_x_Uds_Regalo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Oferta2_Cada_x_Uds As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Oferta3_TipoPrecio_Primeras As CapaUtil.TellaNoEditorOption
    Friend WithEvents Oferta3_Primeras_x_Uds As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Oferta3_Precio_Siguientes As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Oferta3_Siguientes_x_Uds As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Oferta3_Precio_Primeras As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Oferta4_Precio As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Oferta4_Cada_x_Uds As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents GroupBox20 As System.Windows.Forms.GroupBox
    Friend WithEvents Offer4GroupBox As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Label10 to Label19, along with Label7, Label8 and Label9, carry no name that ties them to an
    ''' editor. Their role can only be found from the text and position they are given.
    ''' </summary>
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    ''' <summary>
    ''' PVP2 to PVP5 and the Secondary and Tertiary price editors are six numeric editors of the
    ''' same type. A change made to one of them is not applied to the others.
    ''' </summary>
    Friend WithEvents PVP5TellaNoEditorNumerico As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP4TellaNoEditorNumerico As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP3TellaNoEditorNumerico As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP2TellaNoEditorNumerico As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents SecondaryPriceEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents TertiaryPriceEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents ArticleLinkedLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents PromotionSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents PromotionLinkedLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents PromotionQuantityEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents PromotionPriceEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label18 As System.Windows.Forms.Label
    ''' <summary>
    ''' Articulo_ConRebajas is a check editor. It sits beside three Dto_Rebajas and three
    ''' Precio_Rebajas numeric editors indexed 1 to 3, and nothing here ties their enabled state to
    ''' the check.
    ''' </summary>
    Friend WithEvents Articulo_ConRebajas As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Dto_Rebajas_3 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Dto_Rebajas_2 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Dto_Rebajas_1 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Precio_Rebajas_3 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Precio_Rebajas_2 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Precio_Rebajas_1 As CapaUtil.TellaNoEditorNumerico
    ''' <summary>
    ''' Labels whose names end in Label copy an editor's name plus that suffix. Renaming an editor
    ''' does not rename its label, so the pairing can silently drift.
    ''' </summary>
    Friend WithEvents Precio_Rebajas_3Label As System.Windows.Forms.Label
    Friend WithEvents Precio_Rebajas_2Label As System.Windows.Forms.Label
    Friend WithEvents Precio_Rebajas_1Label As System.Windows.Forms.Label
    Friend WithEvents DiscountLinkedLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents DiscountSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents DiscountAmountEditor As CapaUtil.TellaNoEditorNumerico
    ''' <summary>
    ''' Articulo_Visible_EnTpv and Aplicar_Precio_PorTyc are independent check editors. Neither
    ''' declaration depends on the other or on any offer field.
    ''' </summary>
    Friend WithEvents Articulo_Visible_EnTpv As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Aplicar_Precio_PorTyc As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Oferta2_Descrip_RegaloLabel As System.Windows.Forms.Label
    Friend WithEvents Oferta2_Plu_RegaloLabel As System.Windows.Forms.Label
    Friend WithEvents Oferta2_x_Uds_RegaloLabel As System.Windows.Forms.Label
    Friend WithEvents Oferta2_Cada_x_UdsLabel As System.Windows.Forms.Label
    Friend WithEvents Oferta1_DtoLabel As System.Windows.Forms.Label
    Friend WithEvents Oferta1_PrecioLabel As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Oferta4_PrecioLabel As System.Windows.Forms.Label
    Friend WithEvents Oferta4_Cada_x_UdsLabel As System.Windows.Forms.Label
    Friend WithEvents Oferta3_Precio_SiguientesLabel As System.Windows.Forms.Label
    Friend WithEvents Oferta3_Siguientes_x_UdsLabel As System.Windows.Forms.Label
    Friend WithEvents Oferta3_TipoPrecio_PrimerasLabel As System.Windows.Forms.Label
    Friend WithEvents Oferta3_Primeras_x_UdsLabel As System.Windows.Forms.Label
    Friend WithEvents DescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents Fecha_Final_OfertaLabel As System.Windows.Forms.Label
    Friend WithEvents Fecha_Inicial_OfertaLabel As System.Windows.Forms.Label
    Friend WithEvents Descripcion_CombinadoLabel As System.Windows.Forms.Label
    Friend WithEvents Dto_Rebajas_2Label As System.Windows.Forms.Label
    Friend WithEvents Dto_Rebajas_1Label As System.Windows.Forms.Label
    ''' <summary>
    ''' Coste_ManualLabel matches the Coste_Manual editor by name only, like the other suffixed
    ''' labels in this class.
    ''' </summary>
    Friend WithEvents Coste_ManualLabel As System.Windows.Forms.Label
End Class
