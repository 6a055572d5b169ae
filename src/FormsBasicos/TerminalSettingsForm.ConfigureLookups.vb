' Wires each code field of the terminal settings form to its companion lookup controls, then
' shapes the first band of the item grid. For each field editor the code configures up to three
' companions. A search button gets a source table, a column list and, for series tables, a row
' filter. A caption label gets the table, key column and display column to read. A maintenance
' button gets the form type to open. Every companion of one field names the same editor through
' Cfg01_ControlEnlace, and wherever a label is set its key column matches the first column of the
' search list. The code only assigns settings, so it needs the designer-created controls to exist,
' and its grid part needs band 0 to already carry the Turno and Tipo_Precio columns.
Imports CapaDatos
Imports CapaUtil
Imports CapaRecursos
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinTabControl
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinDataSource
Imports Infragistics.Win.UltraWinEditors
Imports Traducs.Traducs


Partial Public Class TerminalSettingsForm
    Inherits CapaUtil.zFormBase

    ''' <summary>
    ''' Assigns lookup settings in blocks grouped by kind: search buttons, then the series triples,
    ''' more search buttons, captions, maintenance buttons, and finally the casing rule and grid
    ''' layout. A field's label or maintenance button is often far from its search button, so search
    ''' for the editor name to find all of its companions. Every statement dereferences a form
    ''' control, so the method must run after the designer has created them. A field with no label
    ''' or no maintenance button set here simply has none configured.
    ''' </summary>
    Private Sub ConfigureLookups()
        ' Codigo is the form's own key, and it searches the same Terminales table as
        ' TerminalMasterCaja below, with Codigo_Local as a third listed column. Codigo gets no
        ' caption label or maintenance button in this method.
        CodigoBuscar.Cfg01_ControlEnlace = Codigo
        CodigoBuscar.Cfg02_TablaSQL = "Terminales"
        CodigoBuscar.Cfg03_ColumnasSQL = "Codigo,Descripcion,Codigo_Local"

        ' TerminalMasterCaja holds a terminal code from the same Terminales table. Its caption is
        ' TerminalCaption, which reads Codigo and shows Descripcion; no maintenance button is set
        ' for it.
        TerminalSearchButton2.Cfg01_ControlEnlace = TerminalMasterCaja
        TerminalSearchButton2.Cfg02_TablaSQL = "Terminales"
        TerminalSearchButton2.Cfg03_ColumnasSQL = "Codigo,Descripcion,Codigo_Local"

        ' Codigo_Local uses Locales keyed by Codigo. Its caption is LocalCodeLabel and its
        ' maintenance button, which opens LocalesForm, is LocalCodeMaintainButton.
        LocalCodeSearchButton.Cfg01_ControlEnlace = Codigo_Local
        LocalCodeSearchButton.Cfg02_TablaSQL = "Locales"
        LocalCodeSearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        ' Two editors, Almacen_Salida and Almacen_Salida_Comandas_Externas, draw on the same
        ' Almacenes table with the same columns. Their captions are WarehouseLabel and StockLabel.
        ' Their maintenance buttons both open WarehouseMaintenanceForm; the second one is the
        ' control named MaintenanceButtonPayments.
        WarehouseSearchButton.Cfg01_ControlEnlace = Almacen_Salida
        WarehouseSearchButton.Cfg02_TablaSQL = "Almacenes"
        WarehouseSearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        StockSearchButton.Cfg01_ControlEnlace = Almacen_Salida_Comandas_Externas
        StockSearchButton.Cfg02_TablaSQL = "Almacenes"
        StockSearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        ' Motivo_Regularizacion reads MotivosDeTraspaso. RegularizationLabel shows its
        ' Descripcion, and RegularizationMtoButton opens TransferReasonForm.
        RegularizationSearchButton.Cfg01_ControlEnlace = Motivo_Regularizacion
        RegularizationSearchButton.Cfg02_TablaSQL = "MotivosDeTraspaso"
        RegularizationSearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        ' Printer lookups list Codigo,Nombre rather than Codigo,Descripcion, and their captions
        ' display Nombre to match. The maintenance button for this editor is
        ' MaintenanceButtonSales, set apart from the others further down, and its caption is
        ' SalesCaption.
        SalesSearchButton.Cfg01_ControlEnlace = Impresora_Pedidos_Almacen
        SalesSearchButton.Cfg02_TablaSQL = "Impresoras"
        SalesSearchButton.Cfg03_ColumnasSQL = "Codigo,Nombre"

        ' ImpAux_PresupuestosTpv gets its maintenance button (PrinterForm) in the maintenance
        ' block and its caption after the 'maestro impresoras' note, both well below this search
        ' button.
        PresupuestosTpvSearchButton.Cfg01_ControlEnlace = ImpAux_PresupuestosTpv
        PresupuestosTpvSearchButton.Cfg02_TablaSQL = "Impresoras"
        PresupuestosTpvSearchButton.Cfg03_ColumnasSQL = "Codigo,Nombre"

        ' Codigo_Comunicaciones and Codigo_TerminalComunicaciones read two different tables,
        ' ComuConfig and Config_ComuTerm. Their maintenance buttons open ComuConfigForm and
        ' ComuConfigTermForm respectively, so a change to one table's lookup does not carry over
        ' to the other.
        CommunicationsSearchButton.Cfg01_ControlEnlace = Codigo_Comunicaciones
        CommunicationsSearchButton.Cfg02_TablaSQL = "ComuConfig"
        CommunicationsSearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        PriceSearchButton.Cfg01_ControlEnlace = Codigo_TerminalComunicaciones
        PriceSearchButton.Cfg02_TablaSQL = "Config_ComuTerm"
        PriceSearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        ' Series fields from here down to WarehouseEditButton come as adjacent triples of search
        ' button, caption label and edit button, all bound to one editor. All three read SeriesTpv
        ' keyed by Serie, and each edit button opens SeriesTpvForm.
        ChannelSearchButton.Cfg01_ControlEnlace = ChannelNameEditor
        ChannelSearchButton.Cfg02_TablaSQL = "SeriesTpv"
        ChannelSearchButton.Cfg03_ColumnasSQL = "Serie,Descripcion"
        ' Only series whose Tipo_Documento is 0 and whose Serie_Inactiva equals the literal
        ' 'False' pass this filter. For example, a series with type 4 is excluded here but allowed
        ' by the wider filters further down.
        ChannelSearchButton.Cfg04_WhereSQL = "Tipo_Documento=0 AND Serie_Inactiva = 'False'"

        ' The caption label has no filter setting. Its read configuration therefore does not
        ' exclude inactive series or series of another document type, even though the search
        ' button next to it does.
        ChannelLabel.Cfg01_ControlEnlace = ChannelNameEditor
        ChannelLabel.cfg02_TablaLectura = "SeriesTpv"
        ChannelLabel.cfg03_ColumnaLectura = "Serie"
        ChannelLabel.cfg04_ColumnaMostrar = "Descripcion"

        ChannelEditButton.Cfg01_ControlEnlace = ChannelNameEditor
        ' The button receives a Type, not a form instance; SeriesTpvForm is given as the form to
        ' open for the series in ChannelNameEditor.
        ChannelEditButton.Cfg02_FormMto = GetType(SeriesTpvForm)

        ImpAuxSearchButton.Cfg01_ControlEnlace = ImpAuxTextEditor
        ImpAuxSearchButton.Cfg02_TablaSQL = "SeriesTpv"
        ImpAuxSearchButton.Cfg03_ColumnasSQL = "Serie,Descripcion"
        ' Tipo_Documento=8 is used only for ImpAuxTextEditor, so this lookup offers a set of
        ' series disjoint from every other filter in the method.
        ImpAuxSearchButton.Cfg04_WhereSQL = "Tipo_Documento=8 AND Serie_Inactiva = 'False'"

        ImpAuxAssociatedLabel.Cfg01_ControlEnlace = ImpAuxTextEditor
        ImpAuxAssociatedLabel.cfg02_TablaLectura = "SeriesTpv"
        ImpAuxAssociatedLabel.cfg03_ColumnaLectura = "Serie"
        ImpAuxAssociatedLabel.cfg04_ColumnaMostrar = "Descripcion"

        ImpAuxMtoButton.Cfg01_ControlEnlace = ImpAuxTextEditor
        ImpAuxMtoButton.Cfg02_FormMto = GetType(SeriesTpvForm)

        SeriesSearchButton.Cfg01_ControlEnlace = SeriesPrefixEditor
        SeriesSearchButton.Cfg02_TablaSQL = "SeriesTpv"
        SeriesSearchButton.Cfg03_ColumnasSQL = "Serie,Descripcion"
        ' Tipo_Documento=1 appears only here, on SeriesPrefixEditor; its caption control is
        ' LblSerieRectificativa.
        SeriesSearchButton.Cfg04_WhereSQL = "Tipo_Documento=1 AND Serie_Inactiva = 'False'"

        LblSerieRectificativa.Cfg01_ControlEnlace = SeriesPrefixEditor
        LblSerieRectificativa.cfg02_TablaLectura = "SeriesTpv"
        LblSerieRectificativa.cfg03_ColumnaLectura = "Serie"
        LblSerieRectificativa.cfg04_ColumnaMostrar = "Descripcion"

        ChannelDetailEditButton.Cfg01_ControlEnlace = SeriesPrefixEditor
        ChannelDetailEditButton.Cfg02_FormMto = GetType(SeriesTpvForm)

        ReportSearchButton.Cfg01_ControlEnlace = ReportNameEditor
        ReportSearchButton.Cfg02_TablaSQL = "SeriesTpv"
        ReportSearchButton.Cfg03_ColumnasSQL = "Serie,Descripcion"
        ' The parentheses matter. Without them, SQL evaluates AND before OR, so "Tipo_Documento=0
        ' OR Tipo_Documento=4 AND Serie_Inactiva='False'" would also admit inactive type-0 series.
        ' The ten editors from ReportNameEditor to WarehouseNameEditor carry this same string, so
        ' widening or narrowing the allowed types means editing each copy.
        ReportSearchButton.Cfg04_WhereSQL = "(Tipo_Documento=0 OR Tipo_Documento=4) AND (Serie_Inactiva = 'False')"

        ReportLabel.Cfg01_ControlEnlace = ReportNameEditor
        ReportLabel.cfg02_TablaLectura = "SeriesTpv"
        ReportLabel.cfg03_ColumnaLectura = "Serie"
        ReportLabel.cfg04_ColumnaMostrar = "Descripcion"

        ReportEditButton.Cfg01_ControlEnlace = ReportNameEditor
        ReportEditButton.Cfg02_FormMto = GetType(SeriesTpvForm)

        ProjectSearchButton.Cfg01_ControlEnlace = ProjectNameEditor
        ProjectSearchButton.Cfg02_TablaSQL = "SeriesTpv"
        ProjectSearchButton.Cfg03_ColumnasSQL = "Serie,Descripcion"
        ProjectSearchButton.Cfg04_WhereSQL = "(Tipo_Documento=0 OR Tipo_Documento=4) AND (Serie_Inactiva = 'False')"

        ProjectLabel.Cfg01_ControlEnlace = ProjectNameEditor
        ProjectLabel.cfg02_TablaLectura = "SeriesTpv"
        ProjectLabel.cfg03_ColumnaLectura = "Serie"
        ProjectLabel.cfg04_ColumnaMostrar = "Descripcion"

        ProjectEditButton.Cfg01_ControlEnlace = ProjectNameEditor
        ProjectEditButton.Cfg02_FormMto = GetType(SeriesTpvForm)

        AgentSearchButton.Cfg01_ControlEnlace = AgentNameEditor
        AgentSearchButton.Cfg02_TablaSQL = "SeriesTpv"
        AgentSearchButton.Cfg03_ColumnasSQL = "Serie,Descripcion"
        AgentSearchButton.Cfg04_WhereSQL = "(Tipo_Documento=0 OR Tipo_Documento=4) AND (Serie_Inactiva = 'False')"

        AgentLabel.Cfg01_ControlEnlace = AgentNameEditor
        AgentLabel.cfg02_TablaLectura = "SeriesTpv"
        AgentLabel.cfg03_ColumnaLectura = "Serie"
        AgentLabel.cfg04_ColumnaMostrar = "Descripcion"

        AgentEditButton.Cfg01_ControlEnlace = AgentNameEditor
        AgentEditButton.Cfg02_FormMto = GetType(SeriesTpvForm)

        CurrencySearchButton.Cfg01_ControlEnlace = CurrencyNameEditor
        CurrencySearchButton.Cfg02_TablaSQL = "SeriesTpv"
        CurrencySearchButton.Cfg03_ColumnasSQL = "Serie,Descripcion"
        CurrencySearchButton.Cfg04_WhereSQL = "(Tipo_Documento=0 OR Tipo_Documento=4) AND (Serie_Inactiva = 'False')"

        CurrencyLabel.Cfg01_ControlEnlace = CurrencyNameEditor
        CurrencyLabel.cfg02_TablaLectura = "SeriesTpv"
        CurrencyLabel.cfg03_ColumnaLectura = "Serie"
        CurrencyLabel.cfg04_ColumnaMostrar = "Descripcion"

        CurrencyEditButton.Cfg01_ControlEnlace = CurrencyNameEditor
        CurrencyEditButton.Cfg02_FormMto = GetType(SeriesTpvForm)

        PriceListSearchButton.Cfg01_ControlEnlace = PriceListNameEditor
        PriceListSearchButton.Cfg02_TablaSQL = "SeriesTpv"
        PriceListSearchButton.Cfg03_ColumnasSQL = "Serie,Descripcion"
        PriceListSearchButton.Cfg04_WhereSQL = "(Tipo_Documento=0 OR Tipo_Documento=4) AND (Serie_Inactiva = 'False')"

        PriceListLabel.Cfg01_ControlEnlace = PriceListNameEditor
        PriceListLabel.cfg02_TablaLectura = "SeriesTpv"
        PriceListLabel.cfg03_ColumnaLectura = "Serie"
        PriceListLabel.cfg04_ColumnaMostrar = "Descripcion"

        PriceListEditButton.Cfg01_ControlEnlace = PriceListNameEditor
        PriceListEditButton.Cfg02_FormMto = GetType(SeriesTpvForm)

        DocumentTypeSearchButton.Cfg01_ControlEnlace = DocumentTypeNameEditor
        DocumentTypeSearchButton.Cfg02_TablaSQL = "SeriesTpv"
        DocumentTypeSearchButton.Cfg03_ColumnasSQL = "Serie,Descripcion"
        DocumentTypeSearchButton.Cfg04_WhereSQL = "(Tipo_Documento=0 OR Tipo_Documento=4) AND (Serie_Inactiva = 'False')"

        DocumentTypeLabel.Cfg01_ControlEnlace = DocumentTypeNameEditor
        DocumentTypeLabel.cfg02_TablaLectura = "SeriesTpv"
        DocumentTypeLabel.cfg03_ColumnaLectura = "Serie"
        DocumentTypeLabel.cfg04_ColumnaMostrar = "Descripcion"

        DocumentTypeEditButton.Cfg01_ControlEnlace = DocumentTypeNameEditor
        DocumentTypeEditButton.Cfg02_FormMto = GetType(SeriesTpvForm)

        CustomerSearchButton.Cfg01_ControlEnlace = CustomerNameEditor
        CustomerSearchButton.Cfg02_TablaSQL = "SeriesTpv"
        CustomerSearchButton.Cfg03_ColumnasSQL = "Serie,Descripcion"
        CustomerSearchButton.Cfg04_WhereSQL = "(Tipo_Documento=0 OR Tipo_Documento=4) AND (Serie_Inactiva = 'False')"

        CustomerLabel.Cfg01_ControlEnlace = CustomerNameEditor
        CustomerLabel.cfg02_TablaLectura = "SeriesTpv"
        CustomerLabel.cfg03_ColumnaLectura = "Serie"
        CustomerLabel.cfg04_ColumnaMostrar = "Descripcion"

        CustomerEditButton.Cfg01_ControlEnlace = CustomerNameEditor
        CustomerEditButton.Cfg02_FormMto = GetType(SeriesTpvForm)

        TaxSearchButton.Cfg01_ControlEnlace = TaxNameEditor
        TaxSearchButton.Cfg02_TablaSQL = "SeriesTpv"
        TaxSearchButton.Cfg03_ColumnasSQL = "Serie,Descripcion"
        TaxSearchButton.Cfg04_WhereSQL = "(Tipo_Documento=0 OR Tipo_Documento=4) AND (Serie_Inactiva = 'False')"

        TaxLabel.Cfg01_ControlEnlace = TaxNameEditor
        TaxLabel.cfg02_TablaLectura = "SeriesTpv"
        TaxLabel.cfg03_ColumnaLectura = "Serie"
        TaxLabel.cfg04_ColumnaMostrar = "Descripcion"

        TaxEditButton.Cfg01_ControlEnlace = TaxNameEditor
        TaxEditButton.Cfg02_FormMto = GetType(SeriesTpvForm)

        PaymentSearchButton.Cfg01_ControlEnlace = PaymentNameEditor
        PaymentSearchButton.Cfg02_TablaSQL = "SeriesTpv"
        PaymentSearchButton.Cfg03_ColumnasSQL = "Serie,Descripcion"
        PaymentSearchButton.Cfg04_WhereSQL = "(Tipo_Documento=0 OR Tipo_Documento=4) AND (Serie_Inactiva = 'False')"

        PaymentLabel.Cfg01_ControlEnlace = PaymentNameEditor
        PaymentLabel.cfg02_TablaLectura = "SeriesTpv"
        PaymentLabel.cfg03_ColumnaLectura = "Serie"
        PaymentLabel.cfg04_ColumnaMostrar = "Descripcion"

        PaymentEditButton.Cfg01_ControlEnlace = PaymentNameEditor
        PaymentEditButton.Cfg02_FormMto = GetType(SeriesTpvForm)

        ' Although it shares the Warehouse prefix with the Almacen_Salida button above,
        ' WarehouseSearchButton2 searches SeriesTpv with the type 0 or 4 filter, like the other
        ' series triples.
        WarehouseSearchButton2.Cfg01_ControlEnlace = WarehouseNameEditor
        WarehouseSearchButton2.Cfg02_TablaSQL = "SeriesTpv"
        WarehouseSearchButton2.Cfg03_ColumnasSQL = "Serie,Descripcion"
        WarehouseSearchButton2.Cfg04_WhereSQL = "(Tipo_Documento=0 OR Tipo_Documento=4) AND (Serie_Inactiva = 'False')"

        WarehouseLabel2.Cfg01_ControlEnlace = WarehouseNameEditor
        WarehouseLabel2.cfg02_TablaLectura = "SeriesTpv"
        WarehouseLabel2.cfg03_ColumnaLectura = "Serie"
        WarehouseLabel2.cfg04_ColumnaMostrar = "Descripcion"

        WarehouseEditButton.Cfg01_ControlEnlace = WarehouseNameEditor
        WarehouseEditButton.Cfg02_FormMto = GetType(SeriesTpvForm)

        'Impresoras Tpv
        ReceiptsSearchButton.Cfg01_ControlEnlace = TicketsNumericEditor
        ' Button and editor names do not line up in this group. ReceiptsSearchButton fills
        ' TicketsNumericEditor, TicketsSearchButton fills TicketsNumericEditorSecondary, and
        ' InvoicesSearchButton fills ReceiptsNumericEditor, so go by Cfg01_ControlEnlace. The
        ' matching captions and PrinterForm maintenance buttons appear later, bound to the same
        ' editors.
        ReceiptsSearchButton.Cfg02_TablaSQL = "Impresoras"
        ReceiptsSearchButton.Cfg03_ColumnasSQL = "Codigo,Nombre"

        TicketsSearchButton.Cfg01_ControlEnlace = TicketsNumericEditorSecondary
        TicketsSearchButton.Cfg02_TablaSQL = "Impresoras"
        TicketsSearchButton.Cfg03_ColumnasSQL = "Codigo,Nombre"

        OrdersSearchButton.Cfg01_ControlEnlace = OrdersNumericEditor
        ' OrdersNumericEditor's caption is ZlbImpre3 and its maintenance button is
        ' MaintenanceButtonOrders.
        OrdersSearchButton.Cfg02_TablaSQL = "Impresoras"
        OrdersSearchButton.Cfg03_ColumnasSQL = "Codigo,Nombre"

        InvoicesSearchButton.Cfg01_ControlEnlace = ReceiptsNumericEditor
        InvoicesSearchButton.Cfg02_TablaSQL = "Impresoras"
        InvoicesSearchButton.Cfg03_ColumnasSQL = "Codigo,Nombre"
        'Impresoras Tpv
        PrinterSearchButton.Cfg01_ControlEnlace = Impresora_DocumentosGestion
        ' Impresora_DocumentosGestion pairs with PrinterCaption for its caption and with
        ' MaintenanceButtonTerminal, which opens PrinterForm.
        PrinterSearchButton.Cfg02_TablaSQL = "Impresoras"
        PrinterSearchButton.Cfg03_ColumnasSQL = "Codigo,Nombre"
        'Colores
        CommunicationsSearchButton2.Cfg01_ControlEnlace = Perfil_ColoresTPV
        ' Perfil_ColoresTPV reads ColoresTPV. Its caption is CommunicationsCaption and its
        ' maintenance button, MaintenanceButtonCommunications, opens ColorSettingsForm.
        CommunicationsSearchButton2.Cfg02_TablaSQL = "ColoresTPV"
        CommunicationsSearchButton2.Cfg03_ColumnasSQL = "Codigo,Descripcion"
        'Impresoras Tpv
        SoloQuantitySearchButton.Cfg01_ControlEnlace = Impresora_Comprobante_Tic_Aparc
        ' Impresora_Comprobante_Tic_Aparc is another Impresoras lookup. SoloQuantityLabel shows
        ' its Nombre and SoloQuantityMtoButton opens PrinterForm.
        SoloQuantitySearchButton.Cfg02_TablaSQL = "Impresoras"
        SoloQuantitySearchButton.Cfg03_ColumnasSQL = "Codigo,Nombre"

        EmailSearchButton.Cfg01_ControlEnlace = Codigo_Config_Email
        ' Codigo_Config_Email reads Config_ComuPDF; its caption ZlbConfigEmail and EmailMtoButton
        ' (ComuConfigPdfForm) are set further down.
        EmailSearchButton.Cfg02_TablaSQL = "Config_ComuPDF"
        EmailSearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        TemplateSearchButton.Cfg01_ControlEnlace = Codigo_Plantilla_Com
        ' Codigo_Plantilla_Com and Codigo_Plantilla_Export_Datos read PlantillaTAC and
        ' Config_Export respectively, each keyed by Codigo with Descripcion shown.
        TemplateSearchButton.Cfg02_TablaSQL = "PlantillaTAC"
        TemplateSearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        ExportTemplateSearchButton.Cfg01_ControlEnlace = Codigo_Plantilla_Export_Datos
        ExportTemplateSearchButton.Cfg02_TablaSQL = "Config_Export"
        ExportTemplateSearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        PaymentMethod1SearchButton.Cfg01_ControlEnlace = Forma_Pago1
        ' The ten payment slots are numbered in reverse on the controls. PaymentMethod1 serves
        ' Forma_Pago1, but PaymentMethod10 serves Forma_Pago2, PaymentMethod9 serves Forma_Pago3,
        ' and so on down to PaymentMethod2 serving Forma_Pago10. The captions and maintenance
        ' buttons below follow the same mapping, so to change slot N, locate the controls whose
        ' Cfg01_ControlEnlace is Forma_PagoN.
        PaymentMethod1SearchButton.Cfg02_TablaSQL = "FormasDePago"
        PaymentMethod1SearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        PaymentMethod10SearchButton.Cfg01_ControlEnlace = Forma_Pago2
        PaymentMethod10SearchButton.Cfg02_TablaSQL = "FormasDePago"
        PaymentMethod10SearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        PaymentMethod9SearchButton.Cfg01_ControlEnlace = Forma_Pago3
        PaymentMethod9SearchButton.Cfg02_TablaSQL = "FormasDePago"
        PaymentMethod9SearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        PaymentMethod8SearchButton.Cfg01_ControlEnlace = Forma_Pago4
        PaymentMethod8SearchButton.Cfg02_TablaSQL = "FormasDePago"
        PaymentMethod8SearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        PaymentMethod7SearchButton.Cfg01_ControlEnlace = Forma_Pago5
        PaymentMethod7SearchButton.Cfg02_TablaSQL = "FormasDePago"
        PaymentMethod7SearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        PaymentMethod6SearchButton.Cfg01_ControlEnlace = Forma_Pago6
        PaymentMethod6SearchButton.Cfg02_TablaSQL = "FormasDePago"
        PaymentMethod6SearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        PaymentMethod5SearchButton.Cfg01_ControlEnlace = Forma_Pago7
        PaymentMethod5SearchButton.Cfg02_TablaSQL = "FormasDePago"
        PaymentMethod5SearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        PaymentMethod4SearchButton.Cfg01_ControlEnlace = Forma_Pago8
        PaymentMethod4SearchButton.Cfg02_TablaSQL = "FormasDePago"
        PaymentMethod4SearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        PaymentMethod3SearchButton.Cfg01_ControlEnlace = Forma_Pago9
        PaymentMethod3SearchButton.Cfg02_TablaSQL = "FormasDePago"
        PaymentMethod3SearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        PaymentMethod2SearchButton.Cfg01_ControlEnlace = Forma_Pago10
        PaymentMethod2SearchButton.Cfg02_TablaSQL = "FormasDePago"
        PaymentMethod2SearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        RegaloSearchButton.Cfg01_ControlEnlace = FormaPago_ParaErrores
        ' FormaPago_ParaErrores also draws on FormasDePago. Its caption is ZlbFpErrores and its
        ' maintenance button is RegaloMtoButton.
        RegaloSearchButton.Cfg02_TablaSQL = "FormasDePago"
        RegaloSearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        ' These three printer editors, Impresora_Cajon, Impresora_Informes and Impresora_Display,
        ' each receive a caption showing Nombre and a PrinterForm maintenance button in the later
        ' blocks.
        DrawerSearchButton.Cfg01_ControlEnlace = Impresora_Cajon
        DrawerSearchButton.Cfg02_TablaSQL = "Impresoras"
        DrawerSearchButton.Cfg03_ColumnasSQL = "Codigo,Nombre"

        SecondTerminalSearchButton.Cfg01_ControlEnlace = Impresora_Informes
        SecondTerminalSearchButton.Cfg02_TablaSQL = "Impresoras"
        SecondTerminalSearchButton.Cfg03_ColumnasSQL = "Codigo,Nombre"

        TerminalSearchButton.Cfg01_ControlEnlace = Impresora_Display
        TerminalSearchButton.Cfg02_TablaSQL = "Impresoras"
        TerminalSearchButton.Cfg03_ColumnasSQL = "Codigo,Nombre"

        PerfilBuscar.Cfg01_ControlEnlace = Perfil_Plus
        ' Perfil_Plus reads Perfiles_Terminal and gets the caption ProfileLabel; no maintenance
        ' button is assigned to it in this method.
        PerfilBuscar.Cfg02_TablaSQL = "Perfiles_Terminal"
        PerfilBuscar.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        GridSearchButton.Cfg01_ControlEnlace = Camarero_Defecto
        ' Camarero_Defecto lists Codigo,Nombre from Camareros, so its caption GridLabel displays
        ' Nombre rather than Descripcion.
        GridSearchButton.Cfg02_TablaSQL = "Camareros"
        GridSearchButton.Cfg03_ColumnasSQL = "Codigo,Nombre"

        DiscountSearchButton.Cfg01_ControlEnlace = MaxiPantalla_Defecto
        ' MaxiPantalla_Defecto reads MaxiPantalla_Cabecera. It gets the caption DiscountLabel and
        ' no maintenance button here.
        DiscountSearchButton.Cfg02_TablaSQL = "MaxiPantalla_Cabecera"
        DiscountSearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        ' Impresora_Pedidos_Almacen gets its maintenance button here, separate from the main
        ' maintenance block further down.
        MaintenanceButtonSales.Cfg01_ControlEnlace = Impresora_Pedidos_Almacen
        MaintenanceButtonSales.Cfg02_FormMto = GetType(PrinterForm)

        ' The four series editors from SerieRegalo to AbonosTextEditor each get a search button
        ' with the Tipo_Documento=0 filter and a SeriesTpvForm maintenance button. Their caption
        ' labels are set in the caption block further down.
        GiftPriceSearchButton.Cfg01_ControlEnlace = SerieRegalo
        GiftPriceSearchButton.Cfg02_TablaSQL = "SeriesTpv"
        GiftPriceSearchButton.Cfg03_ColumnasSQL = "Serie,Descripcion"
        GiftPriceSearchButton.Cfg04_WhereSQL = "Tipo_Documento=0 AND Serie_Inactiva = 'False'"
        SerieRegaloMto.Cfg01_ControlEnlace = SerieRegalo
        SerieRegaloMto.Cfg02_FormMto = GetType(SeriesTpvForm)

        TicketsCeroSearchButton.Cfg01_ControlEnlace = TicketsCeroTextEditor
        TicketsCeroSearchButton.Cfg02_TablaSQL = "SeriesTpv"
        TicketsCeroSearchButton.Cfg03_ColumnasSQL = "Serie,Descripcion"
        TicketsCeroSearchButton.Cfg04_WhereSQL = "Tipo_Documento=0 AND Serie_Inactiva = 'False'"
        SerieTicketsCeroMto.Cfg01_ControlEnlace = TicketsCeroTextEditor
        SerieTicketsCeroMto.Cfg02_FormMto = GetType(SeriesTpvForm)

        ' SerieAbonos uses SalesSearchButtonSecondary and SerieAbonosMto, while the Abonos-named
        ' search button below belongs to AbonosTextEditor; follow Cfg01_ControlEnlace rather than
        ' the names.
        SalesSearchButtonSecondary.Cfg01_ControlEnlace = SerieAbonos
        SalesSearchButtonSecondary.Cfg02_TablaSQL = "SeriesTpv"
        SalesSearchButtonSecondary.Cfg03_ColumnasSQL = "Serie,Descripcion"
        SalesSearchButtonSecondary.Cfg04_WhereSQL = "Tipo_Documento=0 AND Serie_Inactiva = 'False'"
        SerieAbonosMto.Cfg01_ControlEnlace = SerieAbonos
        SerieAbonosMto.Cfg02_FormMto = GetType(SeriesTpvForm)

        AbonosSearchButton.Cfg01_ControlEnlace = AbonosTextEditor
        AbonosSearchButton.Cfg02_TablaSQL = "SeriesTpv"
        AbonosSearchButton.Cfg03_ColumnasSQL = "Serie,Descripcion"
        AbonosSearchButton.Cfg04_WhereSQL = "Tipo_Documento=0 AND Serie_Inactiva = 'False'"
        SerieNuevoClienteMto.Cfg01_ControlEnlace = AbonosTextEditor
        SerieNuevoClienteMto.Cfg02_FormMto = GetType(SeriesTpvForm)

        ' Serie_Albaranes reads the Series table, not SeriesTpv, and filters only on
        ' Serie_Inactiva, so no Tipo_Documento restriction applies. Its caption is
        ' PrinterCaptionSecondary and its maintenance button opens SeriesConfigForm rather than
        ' SeriesTpvForm.
        SerieBuscar.Cfg01_ControlEnlace = Serie_Albaranes
        SerieBuscar.Cfg02_TablaSQL = "Series"
        SerieBuscar.Cfg03_ColumnasSQL = "Serie,Descripcion"
        SerieBuscar.Cfg04_WhereSQL = "Serie_Inactiva = 'False'"

        SegundaPantallaBuscar.Cfg01_ControlEnlace = Codigo_Segunda_Pantalla
        ' Codigo_Segunda_Pantalla reads SegundaPantallaCabecera and gets the caption
        ' SecondScreenCaption; no maintenance button is set.
        SegundaPantallaBuscar.Cfg02_TablaSQL = "SegundaPantallaCabecera"
        SegundaPantallaBuscar.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        TerminalSearchButtonSecondary.Cfg01_ControlEnlace = Perfil_SuTurno
        ' Config_SuTurno is keyed by Perfil rather than Codigo. Its caption,
        ' TerminalCaptionSecondary, likewise reads Perfil, so both stay on the same key column.
        TerminalSearchButtonSecondary.Cfg02_TablaSQL = "Config_SuTurno"
        TerminalSearchButtonSecondary.Cfg03_ColumnasSQL = "Perfil,Descripcion"

        PrinterSearchButtonSecondary.Cfg01_ControlEnlace = Forma_Pago_Directo_Tarjeta
        ' Despite the Printer name, this button fills Forma_Pago_Directo_Tarjeta from
        ' FormasDePago. Its caption is PrinterCaptionTertiary and its maintenance button is
        ' MaintenanceButtonPrinterSecondary.
        PrinterSearchButtonSecondary.Cfg02_TablaSQL = "FormasDePago"
        PrinterSearchButtonSecondary.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        ' The caption block starts here. Each label repeats the table of the search button bound
        ' to the same editor, reads that list's first column as key and shows its second column.
        ' For example, Terminales is read by Codigo with Descripcion displayed, matching
        ' TerminalSearchButton2's "Codigo,Descripcion,Codigo_Local".
        TerminalCaption.Cfg01_ControlEnlace = TerminalMasterCaja
        TerminalCaption.cfg02_TablaLectura = "Terminales"
        TerminalCaption.cfg03_ColumnaLectura = "Codigo"
        TerminalCaption.cfg04_ColumnaMostrar = "Descripcion"

        LocalCodeLabel.Cfg01_ControlEnlace = Codigo_Local
        LocalCodeLabel.cfg02_TablaLectura = "Locales"
        LocalCodeLabel.cfg03_ColumnaLectura = "Codigo"
        LocalCodeLabel.cfg04_ColumnaMostrar = "Descripcion"

        WarehouseLabel.Cfg01_ControlEnlace = Almacen_Salida
        WarehouseLabel.cfg02_TablaLectura = "Almacenes"
        WarehouseLabel.cfg03_ColumnaLectura = "Codigo"
        WarehouseLabel.cfg04_ColumnaMostrar = "Descripcion"

        StockLabel.Cfg01_ControlEnlace = Almacen_Salida_Comandas_Externas
        StockLabel.cfg02_TablaLectura = "Almacenes"
        StockLabel.cfg03_ColumnaLectura = "Codigo"
        StockLabel.cfg04_ColumnaMostrar = "Descripcion"

        RegularizationLabel.Cfg01_ControlEnlace = Motivo_Regularizacion
        RegularizationLabel.cfg02_TablaLectura = "MotivosDeTraspaso"
        RegularizationLabel.cfg03_ColumnaLectura = "Codigo"
        RegularizationLabel.cfg04_ColumnaMostrar = "Descripcion"

        ' Printer captions show Nombre, matching the "Codigo,Nombre" lists of their search
        ' buttons; a Descripcion display column would not match those lists.
        SalesCaption.Cfg01_ControlEnlace = Impresora_Pedidos_Almacen
        SalesCaption.cfg02_TablaLectura = "Impresoras"
        SalesCaption.cfg03_ColumnaLectura = "Codigo"
        SalesCaption.cfg04_ColumnaMostrar = "Nombre"

        CommunicationsAssociatedLabel.Cfg01_ControlEnlace = Codigo_Comunicaciones
        CommunicationsAssociatedLabel.cfg02_TablaLectura = "ComuConfig"
        CommunicationsAssociatedLabel.cfg03_ColumnaLectura = "Codigo"
        CommunicationsAssociatedLabel.cfg04_ColumnaMostrar = "Descripcion"

        ' This caption reads the same Config_ComuTerm table and Codigo key as PriceSearchButton,
        ' both bound to Codigo_TerminalComunicaciones.
        zlbl_ComuTerm.Cfg01_ControlEnlace = Codigo_TerminalComunicaciones
        zlbl_ComuTerm.cfg02_TablaLectura = "Config_ComuTerm"
        zlbl_ComuTerm.cfg03_ColumnaLectura = "Codigo"
        zlbl_ComuTerm.cfg04_ColumnaMostrar = "Descripcion"

        ' The printer captions follow the same crossed naming as their search buttons.
        ' ReceiptsCaption is bound to TicketsNumericEditor and InvoicesCaption to
        ' ReceiptsNumericEditor.
        ReceiptsCaption.Cfg01_ControlEnlace = TicketsNumericEditor
        ReceiptsCaption.cfg02_TablaLectura = "Impresoras"
        ReceiptsCaption.cfg03_ColumnaLectura = "Codigo"
        ReceiptsCaption.cfg04_ColumnaMostrar = "Nombre"

        TicketsCaption.Cfg01_ControlEnlace = TicketsNumericEditorSecondary
        TicketsCaption.cfg02_TablaLectura = "Impresoras"
        TicketsCaption.cfg03_ColumnaLectura = "Codigo"
        TicketsCaption.cfg04_ColumnaMostrar = "Nombre"

        ZlbImpre3.Cfg01_ControlEnlace = OrdersNumericEditor
        ZlbImpre3.cfg02_TablaLectura = "Impresoras"
        ZlbImpre3.cfg03_ColumnaLectura = "Codigo"
        ZlbImpre3.cfg04_ColumnaMostrar = "Nombre"

        InvoicesCaption.Cfg01_ControlEnlace = ReceiptsNumericEditor
        InvoicesCaption.cfg02_TablaLectura = "Impresoras"
        InvoicesCaption.cfg03_ColumnaLectura = "Codigo"
        InvoicesCaption.cfg04_ColumnaMostrar = "Nombre"

        PrinterCaption.Cfg01_ControlEnlace = Impresora_DocumentosGestion
        PrinterCaption.cfg02_TablaLectura = "Impresoras"
        PrinterCaption.cfg03_ColumnaLectura = "Codigo"
        PrinterCaption.cfg04_ColumnaMostrar = "Nombre"

        CommunicationsCaption.Cfg01_ControlEnlace = Perfil_ColoresTPV
        CommunicationsCaption.cfg02_TablaLectura = "ColoresTPV"
        CommunicationsCaption.cfg03_ColumnaLectura = "Codigo"
        CommunicationsCaption.cfg04_ColumnaMostrar = "Descripcion"

        SoloQuantityLabel.Cfg01_ControlEnlace = Impresora_Comprobante_Tic_Aparc
        SoloQuantityLabel.cfg02_TablaLectura = "Impresoras"
        SoloQuantityLabel.cfg03_ColumnaLectura = "Codigo"
        SoloQuantityLabel.cfg04_ColumnaMostrar = "Nombre"

        ZlbConfigEmail.Cfg01_ControlEnlace = Codigo_Config_Email
        ZlbConfigEmail.cfg02_TablaLectura = "Config_ComuPDF"
        ZlbConfigEmail.cfg03_ColumnaLectura = "Codigo"
        ZlbConfigEmail.cfg04_ColumnaMostrar = "Descripcion"

        TemplateLabel.Cfg01_ControlEnlace = Codigo_Plantilla_Com
        TemplateLabel.cfg02_TablaLectura = "PlantillaTAC"
        TemplateLabel.cfg03_ColumnaLectura = "Codigo"
        TemplateLabel.cfg04_ColumnaMostrar = "Descripcion"

        ExportTemplateLabel.Cfg01_ControlEnlace = Codigo_Plantilla_Export_Datos
        ExportTemplateLabel.cfg02_TablaLectura = "Config_Export"
        ExportTemplateLabel.cfg03_ColumnaLectura = "Codigo"
        ExportTemplateLabel.cfg04_ColumnaMostrar = "Descripcion"

        ' The payment captions keep the reversed numbering of their search buttons:
        ' PaymentMethod10Label is bound to Forma_Pago2, and so on.
        PaymentMethod1Label.Cfg01_ControlEnlace = Forma_Pago1
        PaymentMethod1Label.cfg02_TablaLectura = "FormasDePago"
        PaymentMethod1Label.cfg03_ColumnaLectura = "Codigo"
        PaymentMethod1Label.cfg04_ColumnaMostrar = "Descripcion"

        PaymentMethod10Label.Cfg01_ControlEnlace = Forma_Pago2
        PaymentMethod10Label.cfg02_TablaLectura = "FormasDePago"
        PaymentMethod10Label.cfg03_ColumnaLectura = "Codigo"
        PaymentMethod10Label.cfg04_ColumnaMostrar = "Descripcion"

        PaymentMethod9Label.Cfg01_ControlEnlace = Forma_Pago3
        PaymentMethod9Label.cfg02_TablaLectura = "FormasDePago"
        PaymentMethod9Label.cfg03_ColumnaLectura = "Codigo"
        PaymentMethod9Label.cfg04_ColumnaMostrar = "Descripcion"

        PaymentMethod8Label.Cfg01_ControlEnlace = Forma_Pago4
        PaymentMethod8Label.cfg02_TablaLectura = "FormasDePago"
        PaymentMethod8Label.cfg03_ColumnaLectura = "Codigo"
        PaymentMethod8Label.cfg04_ColumnaMostrar = "Descripcion"

        PaymentMethod7Label.Cfg01_ControlEnlace = Forma_Pago5
        PaymentMethod7Label.cfg02_TablaLectura = "FormasDePago"
        PaymentMethod7Label.cfg03_ColumnaLectura = "Codigo"
        PaymentMethod7Label.cfg04_ColumnaMostrar = "Descripcion"

        PaymentMethod6Label.Cfg01_ControlEnlace = Forma_Pago6
        PaymentMethod6Label.cfg02_TablaLectura = "FormasDePago"
        PaymentMethod6Label.cfg03_ColumnaLectura = "Codigo"
        PaymentMethod6Label.cfg04_ColumnaMostrar = "Descripcion"

        PaymentMethod5Label.Cfg01_ControlEnlace = Forma_Pago7
        PaymentMethod5Label.cfg02_TablaLectura = "FormasDePago"
        PaymentMethod5Label.cfg03_ColumnaLectura = "Codigo"
        PaymentMethod5Label.cfg04_ColumnaMostrar = "Descripcion"

        PaymentMethod4Label.Cfg01_ControlEnlace = Forma_Pago8
        PaymentMethod4Label.cfg02_TablaLectura = "FormasDePago"
        PaymentMethod4Label.cfg03_ColumnaLectura = "Codigo"
        PaymentMethod4Label.cfg04_ColumnaMostrar = "Descripcion"

        PaymentMethod3Label.Cfg01_ControlEnlace = Forma_Pago9
        PaymentMethod3Label.cfg02_TablaLectura = "FormasDePago"
        PaymentMethod3Label.cfg03_ColumnaLectura = "Codigo"
        PaymentMethod3Label.cfg04_ColumnaMostrar = "Descripcion"

        PaymentMethod2Label.Cfg01_ControlEnlace = Forma_Pago10
        PaymentMethod2Label.cfg02_TablaLectura = "FormasDePago"
        PaymentMethod2Label.cfg03_ColumnaLectura = "Codigo"
        PaymentMethod2Label.cfg04_ColumnaMostrar = "Descripcion"

        ZlbFpErrores.Cfg01_ControlEnlace = FormaPago_ParaErrores
        ZlbFpErrores.cfg02_TablaLectura = "FormasDePago"
        ZlbFpErrores.cfg03_ColumnaLectura = "Codigo"
        ZlbFpErrores.cfg04_ColumnaMostrar = "Descripcion"

        ZlbCajon.Cfg01_ControlEnlace = Impresora_Cajon
        ZlbCajon.cfg02_TablaLectura = "Impresoras"
        ZlbCajon.cfg03_ColumnaLectura = "Codigo"
        ZlbCajon.cfg04_ColumnaMostrar = "Nombre"

        SecondTerminalLabel.Cfg01_ControlEnlace = Impresora_Informes
        SecondTerminalLabel.cfg02_TablaLectura = "Impresoras"
        SecondTerminalLabel.cfg03_ColumnaLectura = "Codigo"
        SecondTerminalLabel.cfg04_ColumnaMostrar = "Nombre"

        TerminalLabel.Cfg01_ControlEnlace = Impresora_Display
        TerminalLabel.cfg02_TablaLectura = "Impresoras"
        TerminalLabel.cfg03_ColumnaLectura = "Codigo"
        TerminalLabel.cfg04_ColumnaMostrar = "Nombre"

        ProfileLabel.Cfg01_ControlEnlace = Perfil_Plus
        ProfileLabel.cfg02_TablaLectura = "Perfiles_Terminal"
        ProfileLabel.cfg03_ColumnaLectura = "Codigo"
        ProfileLabel.cfg04_ColumnaMostrar = "Descripcion"

        GridLabel.Cfg01_ControlEnlace = Camarero_Defecto
        GridLabel.cfg02_TablaLectura = "Camareros"
        GridLabel.cfg03_ColumnaLectura = "Codigo"
        GridLabel.cfg04_ColumnaMostrar = "Nombre"

        DiscountLabel.Cfg01_ControlEnlace = MaxiPantalla_Defecto
        DiscountLabel.cfg02_TablaLectura = "MaxiPantalla_Cabecera"
        DiscountLabel.cfg03_ColumnaLectura = "Codigo"
        DiscountLabel.cfg04_ColumnaMostrar = "Descripcion"

        ' The captions for the four series editors set up between SerieRegalo and AbonosTextEditor
        ' are placed here. They use the same SeriesTpv, Serie and Descripcion settings as the
        ' adjacent triples above.
        GiftPriceLabel.Cfg01_ControlEnlace = SerieRegalo
        GiftPriceLabel.cfg02_TablaLectura = "SeriesTpv"
        GiftPriceLabel.cfg03_ColumnaLectura = "Serie"
        GiftPriceLabel.cfg04_ColumnaMostrar = "Descripcion"

        TicketsCeroAssociatedLabel.Cfg01_ControlEnlace = TicketsCeroTextEditor
        TicketsCeroAssociatedLabel.cfg02_TablaLectura = "SeriesTpv"
        TicketsCeroAssociatedLabel.cfg03_ColumnaLectura = "Serie"
        TicketsCeroAssociatedLabel.cfg04_ColumnaMostrar = "Descripcion"

        SalesCaptionSecondary.Cfg01_ControlEnlace = SerieAbonos
        SalesCaptionSecondary.cfg02_TablaLectura = "SeriesTpv"
        SalesCaptionSecondary.cfg03_ColumnaLectura = "Serie"
        SalesCaptionSecondary.cfg04_ColumnaMostrar = "Descripcion"

        AbonosAssociatedLabel.Cfg01_ControlEnlace = AbonosTextEditor
        AbonosAssociatedLabel.cfg02_TablaLectura = "SeriesTpv"
        AbonosAssociatedLabel.cfg03_ColumnaLectura = "Serie"
        AbonosAssociatedLabel.cfg04_ColumnaMostrar = "Descripcion"

        SecondScreenCaption.Cfg01_ControlEnlace = Codigo_Segunda_Pantalla
        SecondScreenCaption.cfg02_TablaLectura = "SegundaPantallaCabecera"
        SecondScreenCaption.cfg03_ColumnaLectura = "Codigo"
        SecondScreenCaption.cfg04_ColumnaMostrar = "Descripcion"

        ' Serie_Albaranes's caption reads the Series table keyed by Serie, matching SerieBuscar
        ' rather than the SeriesTpv lookups.
        PrinterCaptionSecondary.Cfg01_ControlEnlace = Serie_Albaranes
        PrinterCaptionSecondary.cfg02_TablaLectura = "Series"
        PrinterCaptionSecondary.cfg03_ColumnaLectura = "Serie"
        PrinterCaptionSecondary.cfg04_ColumnaMostrar = "Descripcion"

        TerminalCaptionSecondary.Cfg01_ControlEnlace = Perfil_SuTurno
        TerminalCaptionSecondary.cfg02_TablaLectura = "Config_SuTurno"
        TerminalCaptionSecondary.cfg03_ColumnaLectura = "Perfil"
        TerminalCaptionSecondary.cfg04_ColumnaMostrar = "Descripcion"

        PrinterCaptionTertiary.Cfg01_ControlEnlace = Forma_Pago_Directo_Tarjeta
        PrinterCaptionTertiary.cfg02_TablaLectura = "FormasDePago"
        PrinterCaptionTertiary.cfg03_ColumnaLectura = "Codigo"
        PrinterCaptionTertiary.cfg04_ColumnaMostrar = "Descripcion"

        ' The maintenance block begins here. Each button receives the editor it serves and the
        ' Type of the maintenance form to open, which is chosen per source table, such as
        ' LocalesForm for Locales.
        LocalCodeMaintainButton.Cfg01_ControlEnlace = Codigo_Local
        LocalCodeMaintainButton.Cfg02_FormMto = GetType(LocalesForm)

        WarehouseMaintainButton.Cfg01_ControlEnlace = Almacen_Salida
        WarehouseMaintainButton.Cfg02_FormMto = GetType(WarehouseMaintenanceForm)

        ' This button, despite its Payments name, is bound to the second warehouse editor and
        ' opens WarehouseMaintenanceForm.
        MaintenanceButtonPayments.Cfg01_ControlEnlace = Almacen_Salida_Comandas_Externas
        MaintenanceButtonPayments.Cfg02_FormMto = GetType(WarehouseMaintenanceForm)

        RegularizationMtoButton.Cfg01_ControlEnlace = Motivo_Regularizacion
        RegularizationMtoButton.Cfg02_FormMto = GetType(TransferReasonForm)

        PresupuestosTpvMtoButton.Cfg01_ControlEnlace = ImpAux_PresupuestosTpv
        PresupuestosTpvMtoButton.Cfg02_FormMto = GetType(PrinterForm)

        CommunicationsMtoButton.Cfg01_ControlEnlace = Codigo_Comunicaciones
        CommunicationsMtoButton.Cfg02_FormMto = GetType(ComuConfigForm)

        PriceMtoButton.Cfg01_ControlEnlace = Codigo_TerminalComunicaciones
        PriceMtoButton.Cfg02_FormMto = GetType(ComuConfigTermForm)

        'maestro impresoras
        PresupuestosTpvAssociatedLabel.Cfg01_ControlEnlace = ImpAux_PresupuestosTpv
        ' This caption, bound to ImpAux_PresupuestosTpv, shows the printer Nombre, as the other
        ' Impresoras captions do.
        PresupuestosTpvAssociatedLabel.cfg02_TablaLectura = "Impresoras"
        PresupuestosTpvAssociatedLabel.cfg03_ColumnaLectura = "Codigo"
        PresupuestosTpvAssociatedLabel.cfg04_ColumnaMostrar = "Nombre"

        ' The printer maintenance buttons are bound by editor, not by name.
        ' MaintenanceButtonReceipts serves TicketsNumericEditor and MaintenanceButtonInvoices
        ' serves ReceiptsNumericEditor, and all of them open PrinterForm.
        MaintenanceButtonReceipts.Cfg01_ControlEnlace = TicketsNumericEditor
        MaintenanceButtonReceipts.Cfg02_FormMto = GetType(PrinterForm)

        MaintenanceButtonTickets.Cfg01_ControlEnlace = TicketsNumericEditorSecondary
        MaintenanceButtonTickets.Cfg02_FormMto = GetType(PrinterForm)

        MaintenanceButtonOrders.Cfg01_ControlEnlace = OrdersNumericEditor
        MaintenanceButtonOrders.Cfg02_FormMto = GetType(PrinterForm)

        MaintenanceButtonInvoices.Cfg01_ControlEnlace = ReceiptsNumericEditor
        MaintenanceButtonInvoices.Cfg02_FormMto = GetType(PrinterForm)

        MaintenanceButtonTerminal.Cfg01_ControlEnlace = Impresora_DocumentosGestion
        MaintenanceButtonTerminal.Cfg02_FormMto = GetType(PrinterForm)

        MaintenanceButtonCommunications.Cfg01_ControlEnlace = Perfil_ColoresTPV
        MaintenanceButtonCommunications.Cfg02_FormMto = GetType(ColorSettingsForm)

        SoloQuantityMtoButton.Cfg01_ControlEnlace = Impresora_Comprobante_Tic_Aparc
        SoloQuantityMtoButton.Cfg02_FormMto = GetType(PrinterForm)

        EmailMtoButton.Cfg01_ControlEnlace = Codigo_Config_Email
        EmailMtoButton.Cfg02_FormMto = GetType(ComuConfigPdfForm)

        TemplateMtoButton.Cfg01_ControlEnlace = Codigo_Plantilla_Com
        TemplateMtoButton.Cfg02_FormMto = GetType(PlantillaTacForm)

        ExportTemplateMtoButton.Cfg01_ControlEnlace = Codigo_Plantilla_Export_Datos
        ExportTemplateMtoButton.Cfg02_FormMto = GetType(ArticleForm)

        ' The payment maintenance buttons keep the reversed numbering as well, so
        ' PaymentMethod10MaintainButton opens FormasDePagoForm for Forma_Pago2.
        PaymentMethod1MaintainButton.Cfg01_ControlEnlace = Forma_Pago1
        PaymentMethod1MaintainButton.Cfg02_FormMto = GetType(FormasDePagoForm)

        PaymentMethod10MaintainButton.Cfg01_ControlEnlace = Forma_Pago2
        PaymentMethod10MaintainButton.Cfg02_FormMto = GetType(FormasDePagoForm)

        PaymentMethod9MaintainButton.Cfg01_ControlEnlace = Forma_Pago3
        PaymentMethod9MaintainButton.Cfg02_FormMto = GetType(FormasDePagoForm)

        PaymentMethod8MaintainButton.Cfg01_ControlEnlace = Forma_Pago4
        PaymentMethod8MaintainButton.Cfg02_FormMto = GetType(FormasDePagoForm)

        PaymentMethod7MaintainButton.Cfg01_ControlEnlace = Forma_Pago5
        PaymentMethod7MaintainButton.Cfg02_FormMto = GetType(FormasDePagoForm)

        PaymentMethod6MaintainButton.Cfg01_ControlEnlace = Forma_Pago6
        PaymentMethod6MaintainButton.Cfg02_FormMto = GetType(FormasDePagoForm)

        PaymentMethod5MaintainButton.Cfg01_ControlEnlace = Forma_Pago7
        PaymentMethod5MaintainButton.Cfg02_FormMto = GetType(FormasDePagoForm)

        PaymentMethod4MaintainButton.Cfg01_ControlEnlace = Forma_Pago8
        PaymentMethod4MaintainButton.Cfg02_FormMto = GetType(FormasDePagoForm)

        PaymentMethod3MaintainButton.Cfg01_ControlEnlace = Forma_Pago9
        PaymentMethod3MaintainButton.Cfg02_FormMto = GetType(FormasDePagoForm)

        PaymentMethod2MaintainButton.Cfg01_ControlEnlace = Forma_Pago10
        PaymentMethod2MaintainButton.Cfg02_FormMto = GetType(FormasDePagoForm)

        RegaloMtoButton.Cfg01_ControlEnlace = FormaPago_ParaErrores
        RegaloMtoButton.Cfg02_FormMto = GetType(FormasDePagoForm)

        DrawerMtoButton.Cfg01_ControlEnlace = Impresora_Cajon
        DrawerMtoButton.Cfg02_FormMto = GetType(PrinterForm)

        TerminalMtoButton.Cfg01_ControlEnlace = Impresora_Display
        TerminalMtoButton.Cfg02_FormMto = GetType(PrinterForm)

        SecondTerminalMtoButton.Cfg01_ControlEnlace = Impresora_Informes
        SecondTerminalMtoButton.Cfg02_FormMto = GetType(PrinterForm)

        GridMaintainButton.Cfg01_ControlEnlace = Camarero_Defecto
        GridMaintainButton.Cfg02_FormMto = GetType(OptionsForm)

        MaintenanceButtonPrinterSecondary.Cfg01_ControlEnlace = Forma_Pago_Directo_Tarjeta
        MaintenanceButtonPrinterSecondary.Cfg02_FormMto = GetType(FormasDePagoForm)

        ' Serie_Albaranes's maintenance button opens SeriesConfigForm, matching its Series source
        ' table, while the SeriesTpv editors open SeriesTpvForm.
        MaintenanceButtonPrinter.Cfg01_ControlEnlace = Serie_Albaranes
        MaintenanceButtonPrinter.Cfg02_FormMto = GetType(SeriesConfigForm)

        ' Letters typed into Serie_Albaranes are converted to upper case; no other editor gets
        ' this setting here.
        Serie_Albaranes.CharacterCasing = CharacterCasing.Upper

        ' Works on the grid's first band. That band must already exist, with its Turno and
        ' Tipo_Precio columns, because only Descripcion is created below.
        With ItemGrid.DisplayLayout.Bands(0)

            ' Posicion_Facilidad is the visible position given to the Descripcion header.
            Dim Posicion_Facilidad As Integer = 3

            ' Descripcion is added only when absent. A source that already supplies the column
            ' keeps its own column, and running this code again does not add it twice.
            If Not .Columns.Exists("Descripcion") Then .Columns.Add("Descripcion")

            .Columns("Descripcion").Header.VisiblePosition = Posicion_Facilidad

            ' This loop hides every column by index, including the Descripcion column just added.
            ' The three unhide lines must therefore come after it; moving them above the loop
            ' would leave the grid with no visible columns.
            For i As Integer = 0 To .Columns.Count - 1
                .Columns(i).Hidden = True
            Next
            ' Only these three keyed columns end up visible. Turno and Tipo_Precio are looked up
            ' by key without an Exists check, unlike Descripcion.
            .Columns("Turno").Hidden = False
            .Columns("Descripcion").Hidden = False
            .Columns("Tipo_Precio").Hidden = False

            ' Header captions come from Traduc using numeric text ids. Changing a caption does not
            ' change the column keys used above.
            .Columns("Turno").Header.Caption = Traduc(3755)
            .Columns("Descripcion").Header.Caption = Traduc(51)
            .Columns("Tipo_Precio").Header.Caption = Traduc(3779)

        End With
    End Sub


End Class
