' Wires every code editor on the terminal settings form to the lookup controls that serve it, then
' cuts the product grid down to three captioned columns. The single method InitializeLookups does
' all of this by assignment. For each editor it hands the same editor reference to up to three
' controls: a search button, which gets a table, a column list and sometimes a filter; a linked
' label, which gets a table, a column to read and a column to show; and a maintenance button,
' which gets a form type. The controls for one editor are tied together only through that shared
' reference. No query runs here; only settings are stored. The grid block at the end reads
' ProductGrid's first band, so that band must already hold its Turno and Tipo_Precio columns when
' the method runs.
Imports CapaDatos
Imports CapaUtil
Imports Infragistics.Win.UltraWinGrid

Imports Infragistics.Win.UltraWinEditors


Partial Public Class TerminalSettingsForm3
        Inherits zFormBase

        ''' <summary>
        ''' Apart from the grid block at the end, every statement assigns one setting to one
        ''' control. To add a lookup, set Cfg01_ControlEnlace to the same editor on every control
        ''' that serves it. Keep the label's read column equal to the first name in the search
        ''' button's column list, and its display column equal to the second, as every pair in this
        ''' method does. For example, Impresoras is searched as Codigo,Nombre and its labels read
        ''' Codigo and show Nombre.
        ''' </summary>
        Private Sub InitializeLookups()
        ' ImpAux_PresupuestosTpv is one of the complete groups kept together: a search, a
        ' maintenance button and a label all point at this editor. All three use the Impresoras
        ' table.
        BudgetsTpvSearchButton.Cfg01_ControlEnlace = ImpAux_PresupuestosTpv
        BudgetsTpvSearchButton.Cfg02_TablaSQL = "Impresoras"
        BudgetsTpvSearchButton.Cfg03_ColumnasSQL = "Codigo,Nombre"
        BudgetsTpvMto.Cfg01_ControlEnlace = ImpAux_PresupuestosTpv
        ' Maintenance buttons are given a form type through GetType, not a form instance. Each
        ' editor bound to Impresoras in this method gets PrinterForm.
        BudgetsTpvMto.Cfg02_FormMto = GetType(PrinterForm)
        BudgetsTpvAssociatedLabel.Cfg01_ControlEnlace = ImpAux_PresupuestosTpv
        BudgetsTpvAssociatedLabel.cfg02_TablaLectura = "Impresoras"
        BudgetsTpvAssociatedLabel.cfg03_ColumnaLectura = "Codigo"
        BudgetsTpvAssociatedLabel.cfg04_ColumnaMostrar = "Nombre"
        ' Codigo gets only a search button in this method, with no label or maintenance button.
        ' Its column list has a third column, Codigo_Local, beyond the usual code and description
        ' pair.
        CodigoBuscar.Cfg01_ControlEnlace = Codigo
        CodigoBuscar.Cfg02_TablaSQL = "Terminales"
        CodigoBuscar.Cfg03_ColumnasSQL = "Codigo,Descripcion,Codigo_Local"
        ' TerminalMasterCaja searches the same Terminales table with the same three columns as
        ' Codigo. No Cfg04_WhereSQL is assigned, so the two searches carry identical settings. Its
        ' label, MasterCajaLabel, is configured further down with the other labels.
        MasterCajaSearchButton.Cfg01_ControlEnlace = TerminalMasterCaja
        MasterCajaSearchButton.Cfg02_TablaSQL = "Terminales"
        MasterCajaSearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion,Codigo_Local"
        ' From here on, most editors have their search button, label and maintenance button set in
        ' three separate runs spread through the method. To find every control tied to an editor,
        ' search for the editor's name, for example Codigo_Local, rather than looking only at
        ' neighbouring lines.
        CodigoLocalSearchButton.Cfg01_ControlEnlace = Codigo_Local
        CodigoLocalSearchButton.Cfg02_TablaSQL = "Locales"
        CodigoLocalSearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"
        AlmacenSalidaSearchButton.Cfg01_ControlEnlace = Almacen_Salida
        AlmacenSalidaSearchButton.Cfg02_TablaSQL = "Almacenes"
        AlmacenSalidaSearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"
        ' SearchButton1 serves Almacen_Salida_Comandas_Externas, a second warehouse editor on the
        ' same Almacenes table as Almacen_Salida. Its label is LinkedLabel1 and its maintenance
        ' button is MtoButton1. Both warehouse editors are later given WarehouseMaintenanceForm.
        SearchButton1.Cfg01_ControlEnlace = Almacen_Salida_Comandas_Externas
        SearchButton1.Cfg02_TablaSQL = "Almacenes"
        SearchButton1.Cfg03_ColumnasSQL = "Codigo,Descripcion"
        ' Motivo_Regularizacion reads MotivosDeTraspaso. Its label and its TransferReasonForm
        ' maintenance button are set further down.
        MotivoRegularizacionSearchButton.Cfg01_ControlEnlace = Motivo_Regularizacion
        MotivoRegularizacionSearchButton.Cfg02_TablaSQL = "MotivosDeTraspaso"
        MotivoRegularizacionSearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"
        ' Two communication editors use different tables. Codigo_Comunicaciones reads ComuConfig,
        ' and Codigo_TerminalComunicaciones (below) reads Config_ComuTerm. Each has its own form
        ' type later, ComuConfigForm and ComuConfigTermForm, and its own label. Changing a table
        ' name on only one of an editor's controls would leave its search and its label reading
        ' different tables.
        CodigoComunicacionesSearchButton.Cfg01_ControlEnlace = Codigo_Comunicaciones
        CodigoComunicacionesSearchButton.Cfg02_TablaSQL = "ComuConfig"
        CodigoComunicacionesSearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"
        ComunicacionesSearchButton.Cfg01_ControlEnlace = Codigo_TerminalComunicaciones
        ComunicacionesSearchButton.Cfg02_TablaSQL = "Config_ComuTerm"
        ComunicacionesSearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"
        ' The series editors read SeriesTpv, whose key column is Serie rather than Codigo. So the
        ' column list starts with Serie and each label's read column is Serie. Only the search
        ' buttons are given a Cfg04_WhereSQL filter; the linked labels get a table and columns but
        ' no filter setting.
        SearchButton2.Cfg01_ControlEnlace = TextEditor1
        SearchButton2.Cfg02_TablaSQL = "SeriesTpv"
        SearchButton2.Cfg03_ColumnasSQL = "Serie,Descripcion"
        ' The filter is a raw SQL fragment. It keeps rows with Tipo_Documento equal to 0 whose
        ' Serie_Inactiva equals 'False'. A row with Tipo_Documento 4, or any row not matching
        ' 'False', is left out of this search. SerieRegalo, SerieAbonos and
        ' SerieNuevoClienteEditor get the same text further down.
        SearchButton2.Cfg04_WhereSQL = "Tipo_Documento=0 AND Serie_Inactiva = 'False'"
        LinkedLabel2.Cfg01_ControlEnlace = TextEditor1
        LinkedLabel2.cfg02_TablaLectura = "SeriesTpv"
        LinkedLabel2.cfg03_ColumnaLectura = "Serie"
        LinkedLabel2.cfg04_ColumnaMostrar = "Descripcion"
        MtoButton2.Cfg01_ControlEnlace = TextEditor1
        MtoButton2.Cfg02_FormMto = GetType(SeriesTpvForm)
        ' TextEditor2's group (SearchButton3, LblSerieRectificativa and MtoButton3) follows the
        ' same SeriesTpv pattern as TextEditor1.
        SearchButton3.Cfg01_ControlEnlace = TextEditor2
        SearchButton3.Cfg02_TablaSQL = "SeriesTpv"
        SearchButton3.Cfg03_ColumnasSQL = "Serie,Descripcion"
        ' TextEditor2 is the only editor in this method filtered on Tipo_Documento=1. A series
        ' with Tipo_Documento 1 is therefore offered by this search and by no other series search
        ' here.
        SearchButton3.Cfg04_WhereSQL = "Tipo_Documento=1 AND Serie_Inactiva = 'False'"
        LblSerieRectificativa.Cfg01_ControlEnlace = TextEditor2
        LblSerieRectificativa.cfg02_TablaLectura = "SeriesTpv"
        LblSerieRectificativa.cfg03_ColumnaLectura = "Serie"
        LblSerieRectificativa.cfg04_ColumnaMostrar = "Descripcion"
        MtoButton3.Cfg01_ControlEnlace = TextEditor2
        MtoButton3.Cfg02_FormMto = GetType(SeriesTpvForm)
        ' From here the control numbers shift by one. SearchButton13, LinkedLabel12 and
        ' MtoButton13 all serve TextEditor12. Each later group pairs SearchButtonN+1 and
        ' MtoButtonN+1 with LinkedLabelN and TextEditorN, for example SearchButton12 with
        ' LinkedLabel11 and TextEditor11, down to SearchButton4 with LinkedLabel3 and TextEditor3.
        ' Trace groups by Cfg01_ControlEnlace, not by number.
        SearchButton13.Cfg01_ControlEnlace = TextEditor12
        SearchButton13.Cfg02_TablaSQL = "SeriesTpv"
        SearchButton13.Cfg03_ColumnasSQL = "Serie,Descripcion"
        ' The parentheses keep the OR together. Without them, AND binds tighter, and a row with
        ' Tipo_Documento=0 would pass even when Serie_Inactiva is not 'False'. With them, a row
        ' with Tipo_Documento=4 and Serie_Inactiva 'False' passes, while a row with
        ' Tipo_Documento=1 or an inactive series does not.
        SearchButton13.Cfg04_WhereSQL = "(Tipo_Documento=0 OR Tipo_Documento=4) AND (Serie_Inactiva = 'False')"
        LinkedLabel12.Cfg01_ControlEnlace = TextEditor12
        LinkedLabel12.cfg02_TablaLectura = "SeriesTpv"
        LinkedLabel12.cfg03_ColumnaLectura = "Serie"
        LinkedLabel12.cfg04_ColumnaMostrar = "Descripcion"
        MtoButton13.Cfg01_ControlEnlace = TextEditor12
        MtoButton13.Cfg02_FormMto = GetType(SeriesTpvForm)
        ' TextEditor11 repeats TextEditor12's settings exactly, including the filter string. Only
        ' the controls and the editor differ.
        SearchButton12.Cfg01_ControlEnlace = TextEditor11
        SearchButton12.Cfg02_TablaSQL = "SeriesTpv"
        SearchButton12.Cfg03_ColumnasSQL = "Serie,Descripcion"
        SearchButton12.Cfg04_WhereSQL = "(Tipo_Documento=0 OR Tipo_Documento=4) AND (Serie_Inactiva = 'False')"
        LinkedLabel11.Cfg01_ControlEnlace = TextEditor11
        LinkedLabel11.cfg02_TablaLectura = "SeriesTpv"
        LinkedLabel11.cfg03_ColumnaLectura = "Serie"
        LinkedLabel11.cfg04_ColumnaMostrar = "Descripcion"
        MtoButton12.Cfg01_ControlEnlace = TextEditor11
        MtoButton12.Cfg02_FormMto = GetType(SeriesTpvForm)
        SearchButton11.Cfg01_ControlEnlace = TextEditor10
        SearchButton11.Cfg02_TablaSQL = "SeriesTpv"
        SearchButton11.Cfg03_ColumnasSQL = "Serie,Descripcion"
        SearchButton11.Cfg04_WhereSQL = "(Tipo_Documento=0 OR Tipo_Documento=4) AND (Serie_Inactiva = 'False')"
        LinkedLabel10.Cfg01_ControlEnlace = TextEditor10
        LinkedLabel10.cfg02_TablaLectura = "SeriesTpv"
        LinkedLabel10.cfg03_ColumnaLectura = "Serie"
        LinkedLabel10.cfg04_ColumnaMostrar = "Descripcion"
        MtoButton11.Cfg01_ControlEnlace = TextEditor10
        MtoButton11.Cfg02_FormMto = GetType(SeriesTpvForm)
        SearchButton10.Cfg01_ControlEnlace = TextEditor9
        SearchButton10.Cfg02_TablaSQL = "SeriesTpv"
        SearchButton10.Cfg03_ColumnasSQL = "Serie,Descripcion"
        SearchButton10.Cfg04_WhereSQL = "(Tipo_Documento=0 OR Tipo_Documento=4) AND (Serie_Inactiva = 'False')"
        LinkedLabel9.Cfg01_ControlEnlace = TextEditor9
        LinkedLabel9.cfg02_TablaLectura = "SeriesTpv"
        LinkedLabel9.cfg03_ColumnaLectura = "Serie"
        LinkedLabel9.cfg04_ColumnaMostrar = "Descripcion"
        MtoButton10.Cfg01_ControlEnlace = TextEditor9
        MtoButton10.Cfg02_FormMto = GetType(SeriesTpvForm)
        SearchButton9.Cfg01_ControlEnlace = TextEditor8
        SearchButton9.Cfg02_TablaSQL = "SeriesTpv"
        SearchButton9.Cfg03_ColumnasSQL = "Serie,Descripcion"
        SearchButton9.Cfg04_WhereSQL = "(Tipo_Documento=0 OR Tipo_Documento=4) AND (Serie_Inactiva = 'False')"
        LinkedLabel8.Cfg01_ControlEnlace = TextEditor8
        LinkedLabel8.cfg02_TablaLectura = "SeriesTpv"
        LinkedLabel8.cfg03_ColumnaLectura = "Serie"
        LinkedLabel8.cfg04_ColumnaMostrar = "Descripcion"
        MtoButton9.Cfg01_ControlEnlace = TextEditor8
        MtoButton9.Cfg02_FormMto = GetType(SeriesTpvForm)
        ' TextEditor7's group keeps the shifted numbering: SearchButton8 and MtoButton8 sit with
        ' LinkedLabel7.
        SearchButton8.Cfg01_ControlEnlace = TextEditor7
        SearchButton8.Cfg02_TablaSQL = "SeriesTpv"
        SearchButton8.Cfg03_ColumnasSQL = "Serie,Descripcion"
        SearchButton8.Cfg04_WhereSQL = "(Tipo_Documento=0 OR Tipo_Documento=4) AND (Serie_Inactiva = 'False')"
        LinkedLabel7.Cfg01_ControlEnlace = TextEditor7
        LinkedLabel7.cfg02_TablaLectura = "SeriesTpv"
        LinkedLabel7.cfg03_ColumnaLectura = "Serie"
        LinkedLabel7.cfg04_ColumnaMostrar = "Descripcion"
        MtoButton8.Cfg01_ControlEnlace = TextEditor7
        MtoButton8.Cfg02_FormMto = GetType(SeriesTpvForm)
        SearchButton7.Cfg01_ControlEnlace = TextEditor6
        SearchButton7.Cfg02_TablaSQL = "SeriesTpv"
        SearchButton7.Cfg03_ColumnasSQL = "Serie,Descripcion"
        SearchButton7.Cfg04_WhereSQL = "(Tipo_Documento=0 OR Tipo_Documento=4) AND (Serie_Inactiva = 'False')"
        LinkedLabel6.Cfg01_ControlEnlace = TextEditor6
        LinkedLabel6.cfg02_TablaLectura = "SeriesTpv"
        LinkedLabel6.cfg03_ColumnaLectura = "Serie"
        LinkedLabel6.cfg04_ColumnaMostrar = "Descripcion"
        MtoButton7.Cfg01_ControlEnlace = TextEditor6
        MtoButton7.Cfg02_FormMto = GetType(SeriesTpvForm)
        SearchButton6.Cfg01_ControlEnlace = TextEditor5
        SearchButton6.Cfg02_TablaSQL = "SeriesTpv"
        SearchButton6.Cfg03_ColumnasSQL = "Serie,Descripcion"
        SearchButton6.Cfg04_WhereSQL = "(Tipo_Documento=0 OR Tipo_Documento=4) AND (Serie_Inactiva = 'False')"
        LinkedLabel5.Cfg01_ControlEnlace = TextEditor5
        LinkedLabel5.cfg02_TablaLectura = "SeriesTpv"
        LinkedLabel5.cfg03_ColumnaLectura = "Serie"
        LinkedLabel5.cfg04_ColumnaMostrar = "Descripcion"
        MtoButton6.Cfg01_ControlEnlace = TextEditor5
        MtoButton6.Cfg02_FormMto = GetType(SeriesTpvForm)
        SearchButton5.Cfg01_ControlEnlace = TextEditor4
        SearchButton5.Cfg02_TablaSQL = "SeriesTpv"
        SearchButton5.Cfg03_ColumnasSQL = "Serie,Descripcion"
        SearchButton5.Cfg04_WhereSQL = "(Tipo_Documento=0 OR Tipo_Documento=4) AND (Serie_Inactiva = 'False')"
        LinkedLabel4.Cfg01_ControlEnlace = TextEditor4
        LinkedLabel4.cfg02_TablaLectura = "SeriesTpv"
        LinkedLabel4.cfg03_ColumnaLectura = "Serie"
        LinkedLabel4.cfg04_ColumnaMostrar = "Descripcion"
        MtoButton5.Cfg01_ControlEnlace = TextEditor4
        MtoButton5.Cfg02_FormMto = GetType(SeriesTpvForm)
        ' This is the last of the ten identical groups for TextEditor3 through TextEditor12. Each
        ' carries its own copy of the filter string. A change to the allowed document types must
        ' be made in all ten search buttons, or the editors will offer different series.
        SearchButton4.Cfg01_ControlEnlace = TextEditor3
        SearchButton4.Cfg02_TablaSQL = "SeriesTpv"
        SearchButton4.Cfg03_ColumnasSQL = "Serie,Descripcion"
        SearchButton4.Cfg04_WhereSQL = "(Tipo_Documento=0 OR Tipo_Documento=4) AND (Serie_Inactiva = 'False')"
        LinkedLabel3.Cfg01_ControlEnlace = TextEditor3
        LinkedLabel3.cfg02_TablaLectura = "SeriesTpv"
        LinkedLabel3.cfg03_ColumnaLectura = "Serie"
        LinkedLabel3.cfg04_ColumnaMostrar = "Descripcion"
        MtoButton4.Cfg01_ControlEnlace = TextEditor3
        MtoButton4.Cfg02_FormMto = GetType(SeriesTpvForm)
        ' SerieRegalo, SerieAbonos and SerieNuevoClienteEditor go back to control names that match
        ' their editors. Each group is complete with a search, a label and a SeriesTpvForm
        ' maintenance button, and each search has the same Tipo_Documento=0 filter as TextEditor1.
        SerieRegaloSearchButton.Cfg01_ControlEnlace = SerieRegalo
        SerieRegaloSearchButton.Cfg02_TablaSQL = "SeriesTpv"
        SerieRegaloSearchButton.Cfg03_ColumnasSQL = "Serie,Descripcion"
        ' Same filter text as TextEditor1's search, so these series searches offer only
        ' Tipo_Documento 0 series that are not inactive.
        SerieRegaloSearchButton.Cfg04_WhereSQL = "Tipo_Documento=0 AND Serie_Inactiva = 'False'"
        SerieRegaloLabel.Cfg01_ControlEnlace = SerieRegalo
        SerieRegaloLabel.cfg02_TablaLectura = "SeriesTpv"
        SerieRegaloLabel.cfg03_ColumnaLectura = "Serie"
        SerieRegaloLabel.cfg04_ColumnaMostrar = "Descripcion"
        SerieRegaloMto.Cfg01_ControlEnlace = SerieRegalo
        SerieRegaloMto.Cfg02_FormMto = GetType(SeriesTpvForm)
        SerieAbonosSearchButton.Cfg01_ControlEnlace = SerieAbonos
        SerieAbonosSearchButton.Cfg02_TablaSQL = "SeriesTpv"
        SerieAbonosSearchButton.Cfg03_ColumnasSQL = "Serie,Descripcion"
        SerieAbonosSearchButton.Cfg04_WhereSQL = "Tipo_Documento=0 AND Serie_Inactiva = 'False'"
        SerieAbonosLabel.Cfg01_ControlEnlace = SerieAbonos
        SerieAbonosLabel.cfg02_TablaLectura = "SeriesTpv"
        SerieAbonosLabel.cfg03_ColumnaLectura = "Serie"
        SerieAbonosLabel.cfg04_ColumnaMostrar = "Descripcion"
        SerieAbonosMto.Cfg01_ControlEnlace = SerieAbonos
        SerieAbonosMto.Cfg02_FormMto = GetType(SeriesTpvForm)
        SerieNuevoClienteSearchButton.Cfg01_ControlEnlace = SerieNuevoClienteEditor
        SerieNuevoClienteSearchButton.Cfg02_TablaSQL = "SeriesTpv"
        SerieNuevoClienteSearchButton.Cfg03_ColumnasSQL = "Serie,Descripcion"
        SerieNuevoClienteSearchButton.Cfg04_WhereSQL = "Tipo_Documento=0 AND Serie_Inactiva = 'False'"
        SerieNuevoClienteAssociatedLabel.Cfg01_ControlEnlace = SerieNuevoClienteEditor
        SerieNuevoClienteAssociatedLabel.cfg02_TablaLectura = "SeriesTpv"
        SerieNuevoClienteAssociatedLabel.cfg03_ColumnaLectura = "Serie"
        SerieNuevoClienteAssociatedLabel.cfg04_ColumnaMostrar = "Descripcion"
        SerieNuevoClienteMto.Cfg01_ControlEnlace = SerieNuevoClienteEditor
        SerieNuevoClienteMto.Cfg02_FormMto = GetType(SeriesTpvForm)
        ' The printer control names do not follow their editors. ReceiptSearchButton serves
        ' TicketsNumeric, TicketsSearchButton serves TicketsPrinterNumeric, and
        ' RectifyingInvoicesSearchButton serves ReceiptNumeric. Their labels, ReceiptLabel,
        ' ZlbImpre4 and RectifyingInvoicesLabel, and the matching maintenance buttons keep this
        ' same editor pairing further down.
        ReceiptSearchButton.Cfg01_ControlEnlace = TicketsNumeric
        ReceiptSearchButton.Cfg02_TablaSQL = "Impresoras"
        ReceiptSearchButton.Cfg03_ColumnasSQL = "Codigo,Nombre"
        TicketsSearchButton.Cfg01_ControlEnlace = TicketsPrinterNumeric
        TicketsSearchButton.Cfg02_TablaSQL = "Impresoras"
        TicketsSearchButton.Cfg03_ColumnasSQL = "Codigo,Nombre"
        RectifyingInvoicesSearchButton.Cfg01_ControlEnlace = ReceiptNumeric
        RectifyingInvoicesSearchButton.Cfg02_TablaSQL = "Impresoras"
        RectifyingInvoicesSearchButton.Cfg03_ColumnasSQL = "Codigo,Nombre"
        ' PrintersTabNumeric pairs with ZlbImpre3 and PrintersMaintenanceButton later in the
        ' method.
        PrintersSearchButton.Cfg01_ControlEnlace = PrintersTabNumeric
        PrintersSearchButton.Cfg02_TablaSQL = "Impresoras"
        PrintersSearchButton.Cfg03_ColumnasSQL = "Codigo,Nombre"
        ' TerminalSearchButton is bound to Impresora_DocumentosGestion and lists Impresoras. Its
        ' label is ZlbImpDocumentos and its maintenance button is TerminalMaintenanceButton.
        TerminalSearchButton.Cfg01_ControlEnlace = Impresora_DocumentosGestion
        TerminalSearchButton.Cfg02_TablaSQL = "Impresoras"
        TerminalSearchButton.Cfg03_ColumnasSQL = "Codigo,Nombre"
        ' Impresora_Comprobante_Tic_Aparc's controls are TicketPrinterSearchButton,
        ' TicketPrinterLabel and TicketPrinterMtoButton.
        TicketPrinterSearchButton.Cfg01_ControlEnlace = Impresora_Comprobante_Tic_Aparc
        TicketPrinterSearchButton.Cfg02_TablaSQL = "Impresoras"
        TicketPrinterSearchButton.Cfg03_ColumnasSQL = "Codigo,Nombre"
        ' Codigo_Config_Email, Codigo_Plantilla_Com and Codigo_Plantilla_Export_Datos each read
        ' their own table: Config_ComuPDF, PlantillaTAC and Config_Export. All three are searched
        ' by Codigo and Descripcion.
        ConfigEmailSearchButton.Cfg01_ControlEnlace = Codigo_Config_Email
        ConfigEmailSearchButton.Cfg02_TablaSQL = "Config_ComuPDF"
        ConfigEmailSearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"
        ComTemplateSearchButton.Cfg01_ControlEnlace = Codigo_Plantilla_Com
        ComTemplateSearchButton.Cfg02_TablaSQL = "PlantillaTAC"
        ComTemplateSearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"
        ExportTemplateSearchButton.Cfg01_ControlEnlace = Codigo_Plantilla_Export_Datos
        ExportTemplateSearchButton.Cfg02_TablaSQL = "Config_Export"
        ExportTemplateSearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        ' This block sets all three controls of Impresora_Pedidos_Almacen and Perfil_ColoresTPV
        ' together, maintenance buttons first. Perfil_ColoresTPV is the only editor here on
        ' ColoresTPV, and its form type is ColorSettingsForm.
        WarehouseMaintenanceButton.Cfg01_ControlEnlace = Impresora_Pedidos_Almacen
        WarehouseMaintenanceButton.Cfg02_FormMto = GetType(PrinterForm)
        LinesMaintenanceButton.Cfg01_ControlEnlace = Perfil_ColoresTPV
        LinesMaintenanceButton.Cfg02_FormMto = GetType(ColorSettingsForm)
        WarehouseSearchButton.Cfg01_ControlEnlace = Impresora_Pedidos_Almacen
        WarehouseSearchButton.Cfg02_TablaSQL = "Impresoras"
        WarehouseSearchButton.Cfg03_ColumnasSQL = "Codigo,Nombre"
        LinesSearchButton.Cfg01_ControlEnlace = Perfil_ColoresTPV
        LinesSearchButton.Cfg02_TablaSQL = "ColoresTPV"
        LinesSearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"
        WarehouseLabel.Cfg01_ControlEnlace = Impresora_Pedidos_Almacen
        WarehouseLabel.cfg02_TablaLectura = "Impresoras"
        WarehouseLabel.cfg03_ColumnaLectura = "Codigo"
        WarehouseLabel.cfg04_ColumnaMostrar = "Nombre"
        LinesLabel.Cfg01_ControlEnlace = Perfil_ColoresTPV
        LinesLabel.cfg02_TablaLectura = "ColoresTPV"
        LinesLabel.cfg03_ColumnaLectura = "Codigo"
        LinesLabel.cfg04_ColumnaMostrar = "Descripcion"

        ' The ten payment-method editors all read FormasDePago by Codigo and Descripcion, but
        ' after the first the numbers run in opposite directions. FormaPago1SearchButton serves
        ' Forma_Pago1, FormaPago10SearchButton serves Forma_Pago2, and so on down to
        ' FormaPago2SearchButton for Forma_Pago10. The FormaPagoNLabel and FormaPagoNButton
        ' controls keep the same reversed pairing. For example, Forma_Pago3 is served by
        ' FormaPago9SearchButton, FormaPago9Label and FormaPago9Button.
        FormaPago1SearchButton.Cfg01_ControlEnlace = Forma_Pago1
        FormaPago1SearchButton.Cfg02_TablaSQL = "FormasDePago"
        FormaPago1SearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"
        FormaPago10SearchButton.Cfg01_ControlEnlace = Forma_Pago2
        FormaPago10SearchButton.Cfg02_TablaSQL = "FormasDePago"
        FormaPago10SearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"
        FormaPago9SearchButton.Cfg01_ControlEnlace = Forma_Pago3
        FormaPago9SearchButton.Cfg02_TablaSQL = "FormasDePago"
        FormaPago9SearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"
        FormaPago8SearchButton.Cfg01_ControlEnlace = Forma_Pago4
        FormaPago8SearchButton.Cfg02_TablaSQL = "FormasDePago"
        FormaPago8SearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"
        FormaPago7SearchButton.Cfg01_ControlEnlace = Forma_Pago5
        FormaPago7SearchButton.Cfg02_TablaSQL = "FormasDePago"
        FormaPago7SearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"
        FormaPago6SearchButton.Cfg01_ControlEnlace = Forma_Pago6
        FormaPago6SearchButton.Cfg02_TablaSQL = "FormasDePago"
        FormaPago6SearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"
        FormaPago5SearchButton.Cfg01_ControlEnlace = Forma_Pago7
        FormaPago5SearchButton.Cfg02_TablaSQL = "FormasDePago"
        FormaPago5SearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"
        FormaPago4SearchButton.Cfg01_ControlEnlace = Forma_Pago8
        FormaPago4SearchButton.Cfg02_TablaSQL = "FormasDePago"
        FormaPago4SearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"
        FormaPago3SearchButton.Cfg01_ControlEnlace = Forma_Pago9
        FormaPago3SearchButton.Cfg02_TablaSQL = "FormasDePago"
        FormaPago3SearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"
        FormaPago2SearchButton.Cfg01_ControlEnlace = Forma_Pago10
        FormaPago2SearchButton.Cfg02_TablaSQL = "FormasDePago"
        FormaPago2SearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        ' FormaPago_ParaErrores is another FormasDePago editor, outside the numbered ten. Its
        ' label is ZlbFpErrores and its maintenance button is PaymentErrorsMto.
        PaymentErrorsSearchButton.Cfg01_ControlEnlace = FormaPago_ParaErrores
        PaymentErrorsSearchButton.Cfg02_TablaSQL = "FormasDePago"
        PaymentErrorsSearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        ' Three more printer editors, Impresora_Cajon, Impresora_Informes and Impresora_Display,
        ' read Impresoras. Their labels are ZlbCajon, GiftPriceLabel and TerminalDestinoLabel.
        CashDrawerSearchButton.Cfg01_ControlEnlace = Impresora_Cajon
        CashDrawerSearchButton.Cfg02_TablaSQL = "Impresoras"
        CashDrawerSearchButton.Cfg03_ColumnasSQL = "Codigo,Nombre"
        GiftPriceSearchButton.Cfg01_ControlEnlace = Impresora_Informes
        GiftPriceSearchButton.Cfg02_TablaSQL = "Impresoras"
        GiftPriceSearchButton.Cfg03_ColumnasSQL = "Codigo,Nombre"
        TerminalDestinoSearchButton.Cfg01_ControlEnlace = Impresora_Display
        TerminalDestinoSearchButton.Cfg02_TablaSQL = "Impresoras"
        TerminalDestinoSearchButton.Cfg03_ColumnasSQL = "Codigo,Nombre"
        ' Perfil_Plus reads Perfiles_Terminal through PerfilBuscar and ProfileLabel. No
        ' maintenance button is configured for it in this method.
        PerfilBuscar.Cfg01_ControlEnlace = Perfil_Plus
        PerfilBuscar.Cfg02_TablaSQL = "Perfiles_Terminal"
        PerfilBuscar.Cfg03_ColumnasSQL = "Codigo,Descripcion"
        ' Camareros is searched as Codigo,Nombre, so CamareroDefectoLabel shows Nombre rather than
        ' Descripcion.
        CamareroDefectoSearchButton.Cfg01_ControlEnlace = Camarero_Defecto
        CamareroDefectoSearchButton.Cfg02_TablaSQL = "Camareros"
        CamareroDefectoSearchButton.Cfg03_ColumnasSQL = "Codigo,Nombre"
        ' MaxiPantalla_Defecto and Codigo_Segunda_Pantalla each get a search and a label only.
        ' Their tables are MaxiPantalla_Cabecera and SegundaPantallaCabecera.
        MaxiPantallaSearchButton.Cfg01_ControlEnlace = MaxiPantalla_Defecto
        MaxiPantallaSearchButton.Cfg02_TablaSQL = "MaxiPantalla_Cabecera"
        MaxiPantallaSearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"
        ' Serie_Albaranes reads Series, a different table from SeriesTpv. Its filter tests only
        ' Serie_Inactiva, with no Tipo_Documento condition. Its label reads Series by Serie, and
        ' its maintenance form type is SeriesConfigForm rather than SeriesTpvForm.
        SerieBuscar.Cfg01_ControlEnlace = Serie_Albaranes
        SerieBuscar.Cfg02_TablaSQL = "Series"
        SerieBuscar.Cfg03_ColumnasSQL = "Serie,Descripcion"
        SerieBuscar.Cfg04_WhereSQL = "Serie_Inactiva = 'False'"
        SegundaPantallaBuscar.Cfg01_ControlEnlace = Codigo_Segunda_Pantalla
        SegundaPantallaBuscar.Cfg02_TablaSQL = "SegundaPantallaCabecera"
        SegundaPantallaBuscar.Cfg03_ColumnasSQL = "Codigo,Descripcion"
        ' Config_SuTurno is keyed by Perfil, not Codigo. So the column list starts with Perfil and
        ' ClosingLabel's read column is Perfil. Changing one without the other would make the
        ' label read a different column from the one searched.
        PerfilSearchButton.Cfg01_ControlEnlace = Perfil_SuTurno
        PerfilSearchButton.Cfg02_TablaSQL = "Config_SuTurno"
        PerfilSearchButton.Cfg03_ColumnasSQL = "Perfil,Descripcion"

        ' Forma_Pago_Directo_Tarjeta is a further FormasDePago editor outside the numbered ten.
        ' Its label is DirectPaymentLabel.
        DirectPaymentSearchButton.Cfg01_ControlEnlace = Forma_Pago_Directo_Tarjeta
        DirectPaymentSearchButton.Cfg02_TablaSQL = "FormasDePago"
        DirectPaymentSearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        ' The remaining linked labels are grouped here, apart from their search buttons. Each one
        ' repeats its search button's table, reads the first listed column and shows the second.
        ' MasterCajaLabel reads Terminales by Codigo and shows Descripcion, the first two of the
        ' three columns its search lists.
        MasterCajaLabel.Cfg01_ControlEnlace = TerminalMasterCaja
        MasterCajaLabel.cfg02_TablaLectura = "Terminales"
        MasterCajaLabel.cfg03_ColumnaLectura = "Codigo"
        MasterCajaLabel.cfg04_ColumnaMostrar = "Descripcion"
        CodigoLocalLabel.Cfg01_ControlEnlace = Codigo_Local
        CodigoLocalLabel.cfg02_TablaLectura = "Locales"
        CodigoLocalLabel.cfg03_ColumnaLectura = "Codigo"
        CodigoLocalLabel.cfg04_ColumnaMostrar = "Descripcion"
        AlmacenSalidaLabel.Cfg01_ControlEnlace = Almacen_Salida
        AlmacenSalidaLabel.cfg02_TablaLectura = "Almacenes"
        AlmacenSalidaLabel.cfg03_ColumnaLectura = "Codigo"
        AlmacenSalidaLabel.cfg04_ColumnaMostrar = "Descripcion"
        LinkedLabel1.Cfg01_ControlEnlace = Almacen_Salida_Comandas_Externas
        LinkedLabel1.cfg02_TablaLectura = "Almacenes"
        LinkedLabel1.cfg03_ColumnaLectura = "Codigo"
        LinkedLabel1.cfg04_ColumnaMostrar = "Descripcion"
        MotivoRegularizacionLabel.Cfg01_ControlEnlace = Motivo_Regularizacion
        MotivoRegularizacionLabel.cfg02_TablaLectura = "MotivosDeTraspaso"
        MotivoRegularizacionLabel.cfg03_ColumnaLectura = "Codigo"
        MotivoRegularizacionLabel.cfg04_ColumnaMostrar = "Descripcion"
        ' The two communication labels keep their editors' separate tables:
        ' CodigoComunicacionesAssocLabel reads ComuConfig, and zlbl_ComuTerm reads
        ' Config_ComuTerm.
        CodigoComunicacionesAssocLabel.Cfg01_ControlEnlace = Codigo_Comunicaciones
        CodigoComunicacionesAssocLabel.cfg02_TablaLectura = "ComuConfig"
        CodigoComunicacionesAssocLabel.cfg03_ColumnaLectura = "Codigo"
        CodigoComunicacionesAssocLabel.cfg04_ColumnaMostrar = "Descripcion"
        zlbl_ComuTerm.Cfg01_ControlEnlace = Codigo_TerminalComunicaciones
        zlbl_ComuTerm.cfg02_TablaLectura = "Config_ComuTerm"
        zlbl_ComuTerm.cfg03_ColumnaLectura = "Codigo"
        zlbl_ComuTerm.cfg04_ColumnaMostrar = "Descripcion"
        ' These labels follow the editor pairing of the printer search buttons above, not their
        ' own names. ReceiptLabel shows the printer for TicketsNumeric, and
        ' RectifyingInvoicesLabel shows the printer for ReceiptNumeric.
        ReceiptLabel.Cfg01_ControlEnlace = TicketsNumeric
        ReceiptLabel.cfg02_TablaLectura = "Impresoras"
        ReceiptLabel.cfg03_ColumnaLectura = "Codigo"
        ReceiptLabel.cfg04_ColumnaMostrar = "Nombre"
        ZlbImpre4.Cfg01_ControlEnlace = TicketsPrinterNumeric
        ZlbImpre4.cfg02_TablaLectura = "Impresoras"
        ZlbImpre4.cfg03_ColumnaLectura = "Codigo"
        ZlbImpre4.cfg04_ColumnaMostrar = "Nombre"
        RectifyingInvoicesLabel.Cfg01_ControlEnlace = ReceiptNumeric
        RectifyingInvoicesLabel.cfg02_TablaLectura = "Impresoras"
        RectifyingInvoicesLabel.cfg03_ColumnaLectura = "Codigo"
        RectifyingInvoicesLabel.cfg04_ColumnaMostrar = "Nombre"
        ZlbImpre3.Cfg01_ControlEnlace = PrintersTabNumeric
        ZlbImpre3.cfg02_TablaLectura = "Impresoras"
        ZlbImpre3.cfg03_ColumnaLectura = "Codigo"
        ZlbImpre3.cfg04_ColumnaMostrar = "Nombre"
        ZlbImpDocumentos.Cfg01_ControlEnlace = Impresora_DocumentosGestion
        ZlbImpDocumentos.cfg02_TablaLectura = "Impresoras"
        ZlbImpDocumentos.cfg03_ColumnaLectura = "Codigo"
        ZlbImpDocumentos.cfg04_ColumnaMostrar = "Nombre"
        TicketPrinterLabel.Cfg01_ControlEnlace = Impresora_Comprobante_Tic_Aparc
        TicketPrinterLabel.cfg02_TablaLectura = "Impresoras"
        TicketPrinterLabel.cfg03_ColumnaLectura = "Codigo"
        TicketPrinterLabel.cfg04_ColumnaMostrar = "Nombre"
        ZlbConfigEmail.Cfg01_ControlEnlace = Codigo_Config_Email
        ZlbConfigEmail.cfg02_TablaLectura = "Config_ComuPDF"
        ZlbConfigEmail.cfg03_ColumnaLectura = "Codigo"
        ZlbConfigEmail.cfg04_ColumnaMostrar = "Descripcion"
        ComTemplateLabel.Cfg01_ControlEnlace = Codigo_Plantilla_Com
        ComTemplateLabel.cfg02_TablaLectura = "PlantillaTAC"
        ComTemplateLabel.cfg03_ColumnaLectura = "Codigo"
        ComTemplateLabel.cfg04_ColumnaMostrar = "Descripcion"
        ExportTemplateLabel.Cfg01_ControlEnlace = Codigo_Plantilla_Export_Datos
        ExportTemplateLabel.cfg02_TablaLectura = "Config_Export"
        ExportTemplateLabel.cfg03_ColumnaLectura = "Codigo"
        ExportTemplateLabel.cfg04_ColumnaMostrar = "Descripcion"
        ' The payment labels keep the reversed numbering of their search buttons; FormaPago10Label
        ' reads the code in Forma_Pago2.
        FormaPago1Label.Cfg01_ControlEnlace = Forma_Pago1
        FormaPago1Label.cfg02_TablaLectura = "FormasDePago"
        FormaPago1Label.cfg03_ColumnaLectura = "Codigo"
        FormaPago1Label.cfg04_ColumnaMostrar = "Descripcion"
        FormaPago10Label.Cfg01_ControlEnlace = Forma_Pago2
        FormaPago10Label.cfg02_TablaLectura = "FormasDePago"
        FormaPago10Label.cfg03_ColumnaLectura = "Codigo"
        FormaPago10Label.cfg04_ColumnaMostrar = "Descripcion"
        FormaPago9Label.Cfg01_ControlEnlace = Forma_Pago3
        FormaPago9Label.cfg02_TablaLectura = "FormasDePago"
        FormaPago9Label.cfg03_ColumnaLectura = "Codigo"
        FormaPago9Label.cfg04_ColumnaMostrar = "Descripcion"
        FormaPago8Label.Cfg01_ControlEnlace = Forma_Pago4
        FormaPago8Label.cfg02_TablaLectura = "FormasDePago"
        FormaPago8Label.cfg03_ColumnaLectura = "Codigo"
        FormaPago8Label.cfg04_ColumnaMostrar = "Descripcion"
        FormaPago7Label.Cfg01_ControlEnlace = Forma_Pago5
        FormaPago7Label.cfg02_TablaLectura = "FormasDePago"
        FormaPago7Label.cfg03_ColumnaLectura = "Codigo"
        FormaPago7Label.cfg04_ColumnaMostrar = "Descripcion"
        FormaPago6Label.Cfg01_ControlEnlace = Forma_Pago6
        FormaPago6Label.cfg02_TablaLectura = "FormasDePago"
        FormaPago6Label.cfg03_ColumnaLectura = "Codigo"
        FormaPago6Label.cfg04_ColumnaMostrar = "Descripcion"
        FormaPago5Label.Cfg01_ControlEnlace = Forma_Pago7
        FormaPago5Label.cfg02_TablaLectura = "FormasDePago"
        FormaPago5Label.cfg03_ColumnaLectura = "Codigo"
        FormaPago5Label.cfg04_ColumnaMostrar = "Descripcion"
        FormaPago4Label.Cfg01_ControlEnlace = Forma_Pago8
        FormaPago4Label.cfg02_TablaLectura = "FormasDePago"
        FormaPago4Label.cfg03_ColumnaLectura = "Codigo"
        FormaPago4Label.cfg04_ColumnaMostrar = "Descripcion"
        FormaPago3Label.Cfg01_ControlEnlace = Forma_Pago9
        FormaPago3Label.cfg02_TablaLectura = "FormasDePago"
        FormaPago3Label.cfg03_ColumnaLectura = "Codigo"
        FormaPago3Label.cfg04_ColumnaMostrar = "Descripcion"
        FormaPago2Label.Cfg01_ControlEnlace = Forma_Pago10
        FormaPago2Label.cfg02_TablaLectura = "FormasDePago"
        FormaPago2Label.cfg03_ColumnaLectura = "Codigo"
        FormaPago2Label.cfg04_ColumnaMostrar = "Descripcion"
        ZlbFpErrores.Cfg01_ControlEnlace = FormaPago_ParaErrores
        ZlbFpErrores.cfg02_TablaLectura = "FormasDePago"
        ZlbFpErrores.cfg03_ColumnaLectura = "Codigo"
        ZlbFpErrores.cfg04_ColumnaMostrar = "Descripcion"
        ZlbCajon.Cfg01_ControlEnlace = Impresora_Cajon
        ZlbCajon.cfg02_TablaLectura = "Impresoras"
        ZlbCajon.cfg03_ColumnaLectura = "Codigo"
        ZlbCajon.cfg04_ColumnaMostrar = "Nombre"
        GiftPriceLabel.Cfg01_ControlEnlace = Impresora_Informes
        GiftPriceLabel.cfg02_TablaLectura = "Impresoras"
        GiftPriceLabel.cfg03_ColumnaLectura = "Codigo"
        GiftPriceLabel.cfg04_ColumnaMostrar = "Nombre"
        TerminalDestinoLabel.Cfg01_ControlEnlace = Impresora_Display
        TerminalDestinoLabel.cfg02_TablaLectura = "Impresoras"
        TerminalDestinoLabel.cfg03_ColumnaLectura = "Codigo"
        TerminalDestinoLabel.cfg04_ColumnaMostrar = "Nombre"
        ProfileLabel.Cfg01_ControlEnlace = Perfil_Plus
        ProfileLabel.cfg02_TablaLectura = "Perfiles_Terminal"
        ProfileLabel.cfg03_ColumnaLectura = "Codigo"
        ProfileLabel.cfg04_ColumnaMostrar = "Descripcion"
        CamareroDefectoLabel.Cfg01_ControlEnlace = Camarero_Defecto
        CamareroDefectoLabel.cfg02_TablaLectura = "Camareros"
        CamareroDefectoLabel.cfg03_ColumnaLectura = "Codigo"
        CamareroDefectoLabel.cfg04_ColumnaMostrar = "Nombre"
        MaxiPantallaLabel.Cfg01_ControlEnlace = MaxiPantalla_Defecto
        MaxiPantallaLabel.cfg02_TablaLectura = "MaxiPantalla_Cabecera"
        MaxiPantallaLabel.cfg03_ColumnaLectura = "Codigo"
        MaxiPantallaLabel.cfg04_ColumnaMostrar = "Descripcion"
        SecondScreenLabel.Cfg01_ControlEnlace = Codigo_Segunda_Pantalla
        SecondScreenLabel.cfg02_TablaLectura = "SegundaPantallaCabecera"
        SecondScreenLabel.cfg03_ColumnaLectura = "Codigo"
        SecondScreenLabel.cfg04_ColumnaMostrar = "Descripcion"
        ' SerieAlbaranesLabel reads Series, matching SerieBuscar, while every other series label
        ' in this method reads SeriesTpv.
        SerieAlbaranesLabel.Cfg01_ControlEnlace = Serie_Albaranes
        SerieAlbaranesLabel.cfg02_TablaLectura = "Series"
        SerieAlbaranesLabel.cfg03_ColumnaLectura = "Serie"
        SerieAlbaranesLabel.cfg04_ColumnaMostrar = "Descripcion"

        ClosingLabel.Cfg01_ControlEnlace = Perfil_SuTurno
        ClosingLabel.cfg02_TablaLectura = "Config_SuTurno"
        ClosingLabel.cfg03_ColumnaLectura = "Perfil"
        ClosingLabel.cfg04_ColumnaMostrar = "Descripcion"
        DirectPaymentLabel.Cfg01_ControlEnlace = Forma_Pago_Directo_Tarjeta
        DirectPaymentLabel.cfg02_TablaLectura = "FormasDePago"
        DirectPaymentLabel.cfg03_ColumnaLectura = "Codigo"
        DirectPaymentLabel.cfg04_ColumnaMostrar = "Descripcion"
        ' This run gives maintenance buttons their form types for editors whose search and label
        ' were set above. Codigo_Local uses LocalesForm, and both warehouse editors use
        ' WarehouseMaintenanceForm.
        CodigoLocalButton.Cfg01_ControlEnlace = Codigo_Local
        CodigoLocalButton.Cfg02_FormMto = GetType(LocalesForm)
        AlmacenSalidaButton.Cfg01_ControlEnlace = Almacen_Salida
        AlmacenSalidaButton.Cfg02_FormMto = GetType(WarehouseMaintenanceForm)
        MtoButton1.Cfg01_ControlEnlace = Almacen_Salida_Comandas_Externas
        MtoButton1.Cfg02_FormMto = GetType(WarehouseMaintenanceForm)
        MotivoRegularizacionMtoButton.Cfg01_ControlEnlace = Motivo_Regularizacion
        MotivoRegularizacionMtoButton.Cfg02_FormMto = GetType(TransferReasonForm)
        CodigoComunicacionesMtoButton.Cfg01_ControlEnlace = Codigo_Comunicaciones
        CodigoComunicacionesMtoButton.Cfg02_FormMto = GetType(ComuConfigForm)
        ComunicacionesMtoButton.Cfg01_ControlEnlace = Codigo_TerminalComunicaciones
        ComunicacionesMtoButton.Cfg02_FormMto = GetType(ComuConfigTermForm)
        ' Each of the eleven editors bound to Impresoras in this method gets PrinterForm,
        ' including the six in this run. The button names follow the same editor pairing as the
        ' printer search buttons.
        ReceiptMaintenanceButton.Cfg01_ControlEnlace = TicketsNumeric
        ReceiptMaintenanceButton.Cfg02_FormMto = GetType(PrinterForm)
        TicketsMaintenanceButton.Cfg01_ControlEnlace = TicketsPrinterNumeric
        TicketsMaintenanceButton.Cfg02_FormMto = GetType(PrinterForm)
        RectifyingInvoicesMaintenanceButton.Cfg01_ControlEnlace = ReceiptNumeric
        RectifyingInvoicesMaintenanceButton.Cfg02_FormMto = GetType(PrinterForm)
        PrintersMaintenanceButton.Cfg01_ControlEnlace = PrintersTabNumeric
        PrintersMaintenanceButton.Cfg02_FormMto = GetType(PrinterForm)
        TerminalMaintenanceButton.Cfg01_ControlEnlace = Impresora_DocumentosGestion
        TerminalMaintenanceButton.Cfg02_FormMto = GetType(PrinterForm)
        TicketPrinterMtoButton.Cfg01_ControlEnlace = Impresora_Comprobante_Tic_Aparc
        TicketPrinterMtoButton.Cfg02_FormMto = GetType(PrinterForm)
        ' Codigo_Config_Email is given ComuConfigPdfForm, and Codigo_Plantilla_Com is given
        ' PlantillaTacForm.
        ConfigEmailMtoButton.Cfg01_ControlEnlace = Codigo_Config_Email
        ConfigEmailMtoButton.Cfg02_FormMto = GetType(ComuConfigPdfForm)
        ComTemplateMtoButton.Cfg01_ControlEnlace = Codigo_Plantilla_Com
        ComTemplateMtoButton.Cfg02_FormMto = GetType(PlantillaTacForm)
        ExportTemplateMtoButton.Cfg01_ControlEnlace = Codigo_Plantilla_Export_Datos
        ExportTemplateMtoButton.Cfg02_FormMto = GetType(ArticleForm)
        ' Each of the twelve editors bound to FormasDePago gets FormasDePagoForm somewhere in this
        ' method: the ten numbered ones here and two more below. The numbering stays reversed as
        ' in the search buttons.
        FormaPago1Button.Cfg01_ControlEnlace = Forma_Pago1
        FormaPago1Button.Cfg02_FormMto = GetType(FormasDePagoForm)
        FormaPago10Button.Cfg01_ControlEnlace = Forma_Pago2
        FormaPago10Button.Cfg02_FormMto = GetType(FormasDePagoForm)
        FormaPago9Button.Cfg01_ControlEnlace = Forma_Pago3
        FormaPago9Button.Cfg02_FormMto = GetType(FormasDePagoForm)
        FormaPago8Button.Cfg01_ControlEnlace = Forma_Pago4
        FormaPago8Button.Cfg02_FormMto = GetType(FormasDePagoForm)
        FormaPago7Button.Cfg01_ControlEnlace = Forma_Pago5
        FormaPago7Button.Cfg02_FormMto = GetType(FormasDePagoForm)
        FormaPago6Button.Cfg01_ControlEnlace = Forma_Pago6
        FormaPago6Button.Cfg02_FormMto = GetType(FormasDePagoForm)
        FormaPago5Button.Cfg01_ControlEnlace = Forma_Pago7
        FormaPago5Button.Cfg02_FormMto = GetType(FormasDePagoForm)
        FormaPago4Button.Cfg01_ControlEnlace = Forma_Pago8
        FormaPago4Button.Cfg02_FormMto = GetType(FormasDePagoForm)
        FormaPago3Button.Cfg01_ControlEnlace = Forma_Pago9
        FormaPago3Button.Cfg02_FormMto = GetType(FormasDePagoForm)
        FormaPago2Button.Cfg01_ControlEnlace = Forma_Pago10
        FormaPago2Button.Cfg02_FormMto = GetType(FormasDePagoForm)

        PaymentErrorsMto.Cfg01_ControlEnlace = FormaPago_ParaErrores
        PaymentErrorsMto.Cfg02_FormMto = GetType(FormasDePagoForm)
        CashDrawerMtoButton.Cfg01_ControlEnlace = Impresora_Cajon
        CashDrawerMtoButton.Cfg02_FormMto = GetType(PrinterForm)
        GiftPriceMtoButton.Cfg01_ControlEnlace = Impresora_Informes
        GiftPriceMtoButton.Cfg02_FormMto = GetType(PrinterForm)
        TerminalDestinoMtoButton.Cfg01_ControlEnlace = Impresora_Display
        TerminalDestinoMtoButton.Cfg02_FormMto = GetType(PrinterForm)
        CamareroDefectoButton.Cfg01_ControlEnlace = Camarero_Defecto
        CamareroDefectoButton.Cfg02_FormMto = GetType(OptionsForm)
        SecondScreenMaintenanceButton.Cfg01_ControlEnlace = Forma_Pago_Directo_Tarjeta
        SecondScreenMaintenanceButton.Cfg02_FormMto = GetType(FormasDePagoForm)

        SerieAlbaranesMtoButton.Cfg01_ControlEnlace = Serie_Albaranes
        SerieAlbaranesMtoButton.Cfg02_FormMto = GetType(SeriesConfigForm)


            ' Only Serie_Albaranes is set to upper case. The SeriesTpv editors above get no casing
            ' setting in this method.
            Serie_Albaranes.CharacterCasing = CharacterCasing.Upper


            ' Band 0 is the grid's top-level band. Everything in this block works on its columns,
            ' whichever columns the bound data already supplied.
            With ProductGrid.DisplayLayout.Bands(0)
                ' The Exists check means a second call of this method finds Descripcion already
                ' present and does not add another column under the same key.
                If Not .Columns.Exists("Descripcion") Then .Columns.Add("Descripcion")
                ' The position is set on Descripcion before the loop hides the columns. Hiding
                ' changes only Hidden, not this position setting.
                .Columns("Descripcion").Header.VisiblePosition = 3

                ' The loop hides every column by index, from 0 to Count minus 1. Count is at least
                ' 1, because Descripcion was ensured just above. With five columns, for example,
                ' indices 0 to 4 are all hidden before any is shown again.
                For ScanIndice = 0 To .Columns.Count - 1
                    .Columns(ScanIndice).Hidden = True
                Next
                ' The loop has to run before these lines, so that exactly these three columns end
                ' up visible whatever else the band holds. Turno and Tipo_Precio are not checked
                ' with Exists, so the band must already contain them.
                .Columns("Turno").Hidden = False
                .Columns("Descripcion").Hidden = False
                .Columns("Tipo_Precio").Hidden = False

                ' Each caption comes from Traducs.Traducs.Traduc with a numeric key, rather than
                ' from a fixed string.
                .Columns("Turno").Header.Caption = Traducs.Traducs.Traduc(3755)
                .Columns("Descripcion").Header.Caption = Traducs.Traducs.Traduc(51)
                .Columns("Tipo_Precio").Header.Caption = Traducs.Traducs.Traduc(3779)


            End With
        End Sub


End Class
