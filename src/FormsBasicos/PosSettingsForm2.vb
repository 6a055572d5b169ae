' Wires the lookup controls of this point-of-sale settings form to the database tables they read,
' then prepares the first band of the main grid. Each bound editor can have up to three companion
' controls, and all of them name the editor in Cfg01_ControlEnlace. A search button gets a table,
' a column list and sometimes a filter. A label gets a table, a key column and a column to show. A
' maintenance button gets the form type to open. The editor is the state the three share, so
' moving one link without the others separates them. The final block adds and captions grid
' columns, with captions taken from Traduc, which the Traducs.Traducs import brings into scope
' unqualified.
Imports Traducs.Traducs

Partial Public Class PosSettingsForm2
    Inherits CapaUtil.zFormBase

    ''' <summary>
    ''' Settings are grouped by role rather than by editor: all searches first, then all labels,
    ''' then all maintenance buttons. To find every control tied to one editor, search for the
    ''' editor's name. The table and column names are plain strings that the compiler never checks
    ''' against the database. Renaming a column therefore means editing every string that names it
    ''' here. Because the method is Private, only code inside PosSettingsForm2 can call it.
    ''' </summary>
    Private Sub ConfigureLookups()

        'Configuraciones del buscador de impresoras auxiliares de presupuestos junto con el mantenimiento de impresoras

        TpvSearchButton.Cfg01_ControlEnlace = ImpAux_PresupuestosTpv
        ' This printer search serves ImpAux_PresupuestosTpv and lists Codigo and Nombre with no
        ' filter, so every row of Impresoras is offered. The label and maintenance button just
        ' below point at the same editor, so all three must change together if the editor is
        ' replaced.
        TpvSearchButton.Cfg02_TablaSQL = "Impresoras"
        TpvSearchButton.Cfg03_ColumnasSQL = "Codigo,Nombre"

        ' Cfg02_FormMto takes a Type, not an instance. GetType(PrinterForm) records only which
        ' form class belongs to this editor, and no PrinterForm is created by this method.
        TpvMaintenanceButton.Cfg01_ControlEnlace = ImpAux_PresupuestosTpv
        TpvMaintenanceButton.Cfg02_FormMto = GetType(PrinterForm)

        ' The label's key column, Codigo, and shown column, Nombre, are the same pair the search
        ' above lists. As these settings set it out, an editor holding printer code 3 is matched
        ' to the Impresoras row whose Codigo is 3, and that row's Nombre is shown.
        TpvLabel.Cfg01_ControlEnlace = ImpAux_PresupuestosTpv
        TpvLabel.cfg02_TablaLectura = "Impresoras"
        TpvLabel.cfg03_ColumnaLectura = "Codigo"
        TpvLabel.cfg04_ColumnaMostrar = "Nombre"


        'Configuraciones de los buscadores de terminales, locales, almacenes y comunicaciones

        CodigoBuscar.Cfg01_ControlEnlace = Codigo
        ' Codigo and TerminalMasterCaja both search Terminales with the same three columns,
        ' Codigo_Local included. Of the two, only TerminalMasterCaja gets a description label,
        ' AssociatedLabel in the reading section. Neither is given a maintenance button anywhere
        ' in this method.
        CodigoBuscar.Cfg02_TablaSQL = "Terminales"
        CodigoBuscar.Cfg03_ColumnasSQL = "Codigo,Descripcion,Codigo_Local"

        SearchButton2.Cfg01_ControlEnlace = TerminalMasterCaja
        SearchButton2.Cfg02_TablaSQL = "Terminales"
        SearchButton2.Cfg03_ColumnasSQL = "Codigo,Descripcion,Codigo_Local"

        CodigoLocalBuscar.Cfg01_ControlEnlace = Codigo_Local
        ' Codigo_Local's search is set here, while its label (CodigoLocalLabel) and its
        ' LocalesForm maintenance button are set in the later sections. This split is the pattern
        ' for almost every editor in the method.
        CodigoLocalBuscar.Cfg02_TablaSQL = "Locales"
        CodigoLocalBuscar.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        AlmacenSalidaBuscar.Cfg01_ControlEnlace = Almacen_Salida
        ' Almacen_Salida and Almacen_Salida_Comandas_Externas are separate editors fed from the
        ' same Almacenes table. Both later open WarehouseMaintenanceForm, so a warehouse may be
        ' chosen independently for each.
        AlmacenSalidaBuscar.Cfg02_TablaSQL = "Almacenes"
        AlmacenSalidaBuscar.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        ComandasSearchButton.Cfg01_ControlEnlace = Almacen_Salida_Comandas_Externas
        ComandasSearchButton.Cfg02_TablaSQL = "Almacenes"
        ComandasSearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        MotivoRegularizacionSearch.Cfg01_ControlEnlace = Motivo_Regularizacion
        ' Motivo_Regularizacion draws its codes from MotivosDeTraspaso. Its label reads the same
        ' table and its button opens TransferReasonForm, so all three settings must name
        ' consistent sources.
        MotivoRegularizacionSearch.Cfg02_TablaSQL = "MotivosDeTraspaso"
        MotivoRegularizacionSearch.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        CodigoComunicacionesSearch.Cfg01_ControlEnlace = Codigo_Comunicaciones
        ' Codigo_Comunicaciones and Codigo_TerminalComunicaciones use different tables, ComuConfig
        ' and Config_ComuTerm. Their maintenance buttons open different forms as well,
        ' ComuConfigForm and ComuConfigTermForm.
        CodigoComunicacionesSearch.Cfg02_TablaSQL = "ComuConfig"
        CodigoComunicacionesSearch.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        ComuTermSearch.Cfg01_ControlEnlace = Codigo_TerminalComunicaciones
        ComuTermSearch.Cfg02_TablaSQL = "Config_ComuTerm"
        ComuTermSearch.Cfg03_ColumnasSQL = "Codigo,Descripcion"


        'Configuraciones de los buscadores de las series_tpv juntos con el mantenimiento de las series

        BudgetSearchButton.Cfg01_ControlEnlace = BudgetTextEditor
        ' SeriesTpv lookups list Serie, not Codigo, because Serie is the key column their matching
        ' labels read. The filter keeps BudgetTextEditor to rows with Tipo_Documento=8.
        ' Serie_Inactiva is compared with the string literal 'False', so only rows whose stored
        ' value equals that text pass.
        BudgetSearchButton.Cfg02_TablaSQL = "SeriesTpv"
        BudgetSearchButton.Cfg03_ColumnasSQL = "Serie,Descripcion"
        BudgetSearchButton.Cfg04_WhereSQL = "Tipo_Documento=8 AND Serie_Inactiva = 'False'"

        ' No filter is set on this label, unlike the search button, so in these settings its
        ' lookup by Serie is not narrowed by Tipo_Documento or Serie_Inactiva.
        BudgetLabel.Cfg01_ControlEnlace = BudgetTextEditor
        BudgetLabel.cfg02_TablaLectura = "SeriesTpv"
        BudgetLabel.cfg03_ColumnaLectura = "Serie"
        BudgetLabel.cfg04_ColumnaMostrar = "Descripcion"

        BudgetMaintenanceButton.Cfg01_ControlEnlace = BudgetTextEditor
        ' Every editor fed from SeriesTpv gets SeriesTpvForm as its maintenance form.
        ' Serie_Albaranes, which reads the separate Series table, gets SeriesConfigForm instead.
        BudgetMaintenanceButton.Cfg02_FormMto = GetType(SeriesTpvForm)


        AlmacenSearchButton.Cfg01_ControlEnlace = AlmacenTextEditor
        AlmacenSearchButton.Cfg02_TablaSQL = "SeriesTpv"
        AlmacenSearchButton.Cfg03_ColumnasSQL = "Serie,Descripcion"
        ' This filter admits only Tipo_Documento=0. For example, an active series with
        ' Tipo_Documento=4 is offered by the TextEditor1 through TextEditor8 searches further down
        ' but not by this one, and a Tipo_Documento=8 series appears only for BudgetTextEditor.
        AlmacenSearchButton.Cfg04_WhereSQL = "Tipo_Documento=0 AND Serie_Inactiva = 'False'"

        CustomerSearchButton.Cfg01_ControlEnlace = CustomerNameEditor
        CustomerSearchButton.Cfg02_TablaSQL = "SeriesTpv"
        CustomerSearchButton.Cfg03_ColumnasSQL = "Serie,Descripcion"
        ' CustomerNameEditor carries the same type-0 filter as AlmacenTextEditor, held in a
        ' separate literal. The two stay aligned only if both strings are edited together.
        CustomerSearchButton.Cfg04_WhereSQL = "Tipo_Documento=0 AND Serie_Inactiva = 'False'"

        AlmacenLinkedLabel.Cfg01_ControlEnlace = AlmacenTextEditor
        AlmacenLinkedLabel.cfg02_TablaLectura = "SeriesTpv"
        ' This label and the maintenance button after it belong to AlmacenTextEditor, not to the
        ' customer editor whose search sits just above. Pair them by the Cfg01 value, not by their
        ' position in the code.
        AlmacenLinkedLabel.cfg03_ColumnaLectura = "Serie"
        AlmacenLinkedLabel.cfg04_ColumnaMostrar = "Descripcion"

        AlmacenMtoButton.Cfg01_ControlEnlace = AlmacenTextEditor
        AlmacenMtoButton.Cfg02_FormMto = GetType(SeriesTpvForm)

        CustomerMaintenanceButton.Cfg01_ControlEnlace = CustomerNameEditor
        CustomerMaintenanceButton.Cfg02_FormMto = GetType(SeriesTpvForm)

        CustomerNameLabel.Cfg01_ControlEnlace = CustomerNameEditor
        CustomerNameLabel.cfg02_TablaLectura = "SeriesTpv"
        CustomerNameLabel.cfg03_ColumnaLectura = "Serie"
        CustomerNameLabel.cfg04_ColumnaMostrar = "Descripcion"

        PrinterSearchButton.Cfg01_ControlEnlace = PrinterNameEditor
        PrinterSearchButton.Cfg02_TablaSQL = "SeriesTpv"
        PrinterSearchButton.Cfg03_ColumnasSQL = "Serie,Descripcion"
        ' Despite its name, PrinterSearchButton queries SeriesTpv, and its filter admits only
        ' Tipo_Documento=1. The editor named in Cfg01_ControlEnlace decides which field a control
        ' serves, so read these blocks by their settings rather than by control names.
        PrinterSearchButton.Cfg04_WhereSQL = "Tipo_Documento=1 AND Serie_Inactiva = 'False'"


        LblSerieRectificativa.Cfg01_ControlEnlace = PrinterNameEditor
        ' LblSerieRectificativa is the description label for PrinterNameEditor, the same editor
        ' the type-1 series search above fills.
        LblSerieRectificativa.cfg02_TablaLectura = "SeriesTpv"
        LblSerieRectificativa.cfg03_ColumnaLectura = "Serie"
        LblSerieRectificativa.cfg04_ColumnaMostrar = "Descripcion"

        PrinterMaintenanceButton.Cfg01_ControlEnlace = PrinterNameEditor
        PrinterMaintenanceButton.Cfg02_FormMto = GetType(SeriesTpvForm)


        SearchButton82.Cfg01_ControlEnlace = TextEditor8
        SearchButton82.Cfg02_TablaSQL = "SeriesTpv"
        SearchButton82.Cfg03_ColumnasSQL = "Serie,Descripcion"
        ' The parentheses group the OR before the AND. Without them, SQL precedence binds AND
        ' first, giving Tipo_Documento=0 OR (Tipo_Documento=4 AND Serie_Inactiva = 'False'). For
        ' example, an inactive type-0 series would then pass, whereas with the parentheses its
        ' second group is false and it is excluded.
        SearchButton82.Cfg04_WhereSQL = "(Tipo_Documento=0 OR Tipo_Documento=4) AND (Serie_Inactiva = 'False')"

        AssociatedLabel82.Cfg01_ControlEnlace = TextEditor8
        AssociatedLabel82.cfg02_TablaLectura = "SeriesTpv"
        AssociatedLabel82.cfg03_ColumnaLectura = "Serie"
        AssociatedLabel82.cfg04_ColumnaMostrar = "Descripcion"

        MtoButton82.Cfg01_ControlEnlace = TextEditor8
        MtoButton82.Cfg02_FormMto = GetType(SeriesTpvForm)


        SearchButton72.Cfg01_ControlEnlace = TextEditor7
        ' The control number in each name runs one block ahead of its editor. SearchButton72,
        ' AssociatedLabel72 and MtoButton72 all serve TextEditor7, and the 82 set serves
        ' TextEditor8.
        SearchButton72.Cfg02_TablaSQL = "SeriesTpv"
        SearchButton72.Cfg03_ColumnasSQL = "Serie,Descripcion"
        SearchButton72.Cfg04_WhereSQL = "(Tipo_Documento=0 OR Tipo_Documento=4) AND (Serie_Inactiva = 'False')"

        AssociatedLabel72.Cfg01_ControlEnlace = TextEditor7
        AssociatedLabel72.cfg02_TablaLectura = "SeriesTpv"
        AssociatedLabel72.cfg03_ColumnaLectura = "Serie"
        AssociatedLabel72.cfg04_ColumnaMostrar = "Descripcion"

        MtoButton72.Cfg01_ControlEnlace = TextEditor7
        MtoButton72.Cfg02_FormMto = GetType(SeriesTpvForm)


        SearchButton62.Cfg01_ControlEnlace = TextEditor6
        SearchButton62.Cfg02_TablaSQL = "SeriesTpv"
        SearchButton62.Cfg03_ColumnasSQL = "Serie,Descripcion"
        ' Each editor in this run repeats the identical filter string as its own literal. Changing
        ' which document types TextEditor6 accepts touches only this line, while the label and
        ' maintenance button settings stay the same.
        SearchButton62.Cfg04_WhereSQL = "(Tipo_Documento=0 OR Tipo_Documento=4) AND (Serie_Inactiva = 'False')"

        AssociatedLabel62.Cfg01_ControlEnlace = TextEditor6
        AssociatedLabel62.cfg02_TablaLectura = "SeriesTpv"
        AssociatedLabel62.cfg03_ColumnaLectura = "Serie"
        AssociatedLabel62.cfg04_ColumnaMostrar = "Descripcion"

        MtoButton62.Cfg01_ControlEnlace = TextEditor6
        MtoButton62.Cfg02_FormMto = GetType(SeriesTpvForm)


        SearchButton52.Cfg01_ControlEnlace = TextEditor5
        SearchButton52.Cfg02_TablaSQL = "SeriesTpv"
        SearchButton52.Cfg03_ColumnasSQL = "Serie,Descripcion"
        SearchButton52.Cfg04_WhereSQL = "(Tipo_Documento=0 OR Tipo_Documento=4) AND (Serie_Inactiva = 'False')"

        AssociatedLabel52.Cfg01_ControlEnlace = TextEditor5
        AssociatedLabel52.cfg02_TablaLectura = "SeriesTpv"
        AssociatedLabel52.cfg03_ColumnaLectura = "Serie"
        AssociatedLabel52.cfg04_ColumnaMostrar = "Descripcion"

        MtoButton52.Cfg01_ControlEnlace = TextEditor5
        MtoButton52.Cfg02_FormMto = GetType(SeriesTpvForm)


        SearchButton42.Cfg01_ControlEnlace = TextEditor4
        SearchButton42.Cfg02_TablaSQL = "SeriesTpv"
        SearchButton42.Cfg03_ColumnasSQL = "Serie,Descripcion"
        ' TextEditor4 has the same search, label and SeriesTpvForm triple as its neighbours. Only
        ' its Cfg01 links set it apart from them.
        SearchButton42.Cfg04_WhereSQL = "(Tipo_Documento=0 OR Tipo_Documento=4) AND (Serie_Inactiva = 'False')"

        AssociatedLabel42.Cfg01_ControlEnlace = TextEditor4
        AssociatedLabel42.cfg02_TablaLectura = "SeriesTpv"
        AssociatedLabel42.cfg03_ColumnaLectura = "Serie"
        AssociatedLabel42.cfg04_ColumnaMostrar = "Descripcion"

        MtoButton42.Cfg01_ControlEnlace = TextEditor4
        MtoButton42.Cfg02_FormMto = GetType(SeriesTpvForm)


        SearchButton32.Cfg01_ControlEnlace = TextEditor3
        SearchButton32.Cfg02_TablaSQL = "SeriesTpv"
        SearchButton32.Cfg03_ColumnasSQL = "Serie,Descripcion"
        SearchButton32.Cfg04_WhereSQL = "(Tipo_Documento=0 OR Tipo_Documento=4) AND (Serie_Inactiva = 'False')"

        AssociatedLabel32.Cfg01_ControlEnlace = TextEditor3
        AssociatedLabel32.cfg02_TablaLectura = "SeriesTpv"
        AssociatedLabel32.cfg03_ColumnaLectura = "Serie"
        AssociatedLabel32.cfg04_ColumnaMostrar = "Descripcion"

        MtoButton32.Cfg01_ControlEnlace = TextEditor3
        MtoButton32.Cfg02_FormMto = GetType(SeriesTpvForm)


        SearchButton22.Cfg01_ControlEnlace = TextEditor2
        SearchButton22.Cfg02_TablaSQL = "SeriesTpv"
        SearchButton22.Cfg03_ColumnasSQL = "Serie,Descripcion"
        ' All three controls in this block name TextEditor2. Replacing that editor means updating
        ' each Cfg01_ControlEnlace here, or the search, label and button will point at different
        ' controls.
        SearchButton22.Cfg04_WhereSQL = "(Tipo_Documento=0 OR Tipo_Documento=4) AND (Serie_Inactiva = 'False')"

        AssociatedLabel22.Cfg01_ControlEnlace = TextEditor2
        AssociatedLabel22.cfg02_TablaLectura = "SeriesTpv"
        AssociatedLabel22.cfg03_ColumnaLectura = "Serie"
        AssociatedLabel22.cfg04_ColumnaMostrar = "Descripcion"

        MtoButton22.Cfg01_ControlEnlace = TextEditor2
        MtoButton22.Cfg02_FormMto = GetType(SeriesTpvForm)


        SearchButton1.Cfg01_ControlEnlace = TextEditor1
        SearchButton1.Cfg02_TablaSQL = "SeriesTpv"
        SearchButton1.Cfg03_ColumnasSQL = "Serie,Descripcion"
        ' TextEditor1 through TextEditor8, InformesTextEditor and DisplayTextEditor all share this
        ' exact type-0-or-4 filter. TextEditor9 differs by admitting type 5 instead of type 4.
        SearchButton1.Cfg04_WhereSQL = "(Tipo_Documento=0 OR Tipo_Documento=4) AND (Serie_Inactiva = 'False')"

        AssociatedLabel1.Cfg01_ControlEnlace = TextEditor1
        AssociatedLabel1.cfg02_TablaLectura = "SeriesTpv"
        AssociatedLabel1.cfg03_ColumnaLectura = "Serie"
        AssociatedLabel1.cfg04_ColumnaMostrar = "Descripcion"

        MtoButton1.Cfg01_ControlEnlace = TextEditor1
        MtoButton1.Cfg02_FormMto = GetType(SeriesTpvForm)


        ClienteSearchButton.Cfg01_ControlEnlace = InformesTextEditor
        ClienteSearchButton.Cfg02_TablaSQL = "SeriesTpv"
        ClienteSearchButton.Cfg03_ColumnasSQL = "Serie,Descripcion"
        ' ClienteSearchButton, ClienteLinkedLabel and ClienteMtoButton all serve
        ' InformesTextEditor.
        ClienteSearchButton.Cfg04_WhereSQL = "(Tipo_Documento=0 OR Tipo_Documento=4) AND (Serie_Inactiva = 'False')"

        ClienteLinkedLabel.Cfg01_ControlEnlace = InformesTextEditor
        ClienteLinkedLabel.cfg02_TablaLectura = "SeriesTpv"
        ClienteLinkedLabel.cfg03_ColumnaLectura = "Serie"
        ClienteLinkedLabel.cfg04_ColumnaMostrar = "Descripcion"

        ClienteMtoButton.Cfg01_ControlEnlace = InformesTextEditor
        ClienteMtoButton.Cfg02_FormMto = GetType(SeriesTpvForm)


        CajonSearchButton.Cfg01_ControlEnlace = DisplayTextEditor
        CajonSearchButton.Cfg02_TablaSQL = "SeriesTpv"
        CajonSearchButton.Cfg03_ColumnasSQL = "Serie,Descripcion"
        ' CajonSearchButton, InformesLinkedLabel and CajonMtoButton all serve DisplayTextEditor.
        ' The Cfg01 value, not the name, decides which editor each control serves.
        CajonSearchButton.Cfg04_WhereSQL = "(Tipo_Documento=0 OR Tipo_Documento=4) AND (Serie_Inactiva = 'False')"

        InformesLinkedLabel.Cfg01_ControlEnlace = DisplayTextEditor
        InformesLinkedLabel.cfg02_TablaLectura = "SeriesTpv"
        InformesLinkedLabel.cfg03_ColumnaLectura = "Serie"
        InformesLinkedLabel.cfg04_ColumnaMostrar = "Descripcion"

        CajonMtoButton.Cfg01_ControlEnlace = DisplayTextEditor
        CajonMtoButton.Cfg02_FormMto = GetType(SeriesTpvForm)


        SearchButton92.Cfg01_ControlEnlace = TextEditor9
        SearchButton92.Cfg02_TablaSQL = "SeriesTpv"
        SearchButton92.Cfg03_ColumnasSQL = "Serie,Descripcion"
        ' Only TextEditor9 admits Tipo_Documento=5 alongside 0. An active type-4 series that
        ' TextEditor1 through TextEditor8 accept is therefore not offered here, and a type-5
        ' series is offered here and nowhere else.
        SearchButton92.Cfg04_WhereSQL = "(Tipo_Documento=0 OR Tipo_Documento=5) AND (Serie_Inactiva = 'False')"

        AssociatedLabel92.Cfg01_ControlEnlace = TextEditor9
        AssociatedLabel92.cfg02_TablaLectura = "SeriesTpv"
        AssociatedLabel92.cfg03_ColumnaLectura = "Serie"
        AssociatedLabel92.cfg04_ColumnaMostrar = "Descripcion"

        ' SerieTicketCeroMto is this editor's maintenance button, breaking the MtoButton-number
        ' naming used in the blocks above.
        SerieTicketCeroMto.Cfg01_ControlEnlace = TextEditor9
        SerieTicketCeroMto.Cfg02_FormMto = GetType(SeriesTpvForm)

        SearchButton102.Cfg01_ControlEnlace = SerieRegalo
        SearchButton102.Cfg02_TablaSQL = "SeriesTpv"
        SearchButton102.Cfg03_ColumnasSQL = "Serie,Descripcion"
        ' SerieRegalo, SerieAbonos and TextEditor10 each take only active type-0 series. Each
        ' block still holds its own copy of the filter literal.
        SearchButton102.Cfg04_WhereSQL = "Tipo_Documento=0 AND Serie_Inactiva = 'False'"

        AssociatedLabel102.Cfg01_ControlEnlace = SerieRegalo
        AssociatedLabel102.cfg02_TablaLectura = "SeriesTpv"
        AssociatedLabel102.cfg03_ColumnaLectura = "Serie"
        AssociatedLabel102.cfg04_ColumnaMostrar = "Descripcion"

        SerieRegaloMto.Cfg01_ControlEnlace = SerieRegalo
        SerieRegaloMto.Cfg02_FormMto = GetType(SeriesTpvForm)

        SearchButton112.Cfg01_ControlEnlace = SerieAbonos
        SearchButton112.Cfg02_TablaSQL = "SeriesTpv"
        SearchButton112.Cfg03_ColumnasSQL = "Serie,Descripcion"
        SearchButton112.Cfg04_WhereSQL = "Tipo_Documento=0 AND Serie_Inactiva = 'False'"

        AssociatedLabel112.Cfg01_ControlEnlace = SerieAbonos
        AssociatedLabel112.cfg02_TablaLectura = "SeriesTpv"
        AssociatedLabel112.cfg03_ColumnaLectura = "Serie"
        AssociatedLabel112.cfg04_ColumnaMostrar = "Descripcion"

        SerieAbonosMto.Cfg01_ControlEnlace = SerieAbonos
        SerieAbonosMto.Cfg02_FormMto = GetType(SeriesTpvForm)

        SearchButton122.Cfg01_ControlEnlace = TextEditor10
        SearchButton122.Cfg02_TablaSQL = "SeriesTpv"
        SearchButton122.Cfg03_ColumnasSQL = "Serie,Descripcion"
        SearchButton122.Cfg04_WhereSQL = "Tipo_Documento=0 AND Serie_Inactiva = 'False'"

        ' AssociatedLabel12 pairs with TextEditor10, whose search is SearchButton122. The digits
        ' in a control's name do not identify its editor.
        AssociatedLabel12.Cfg01_ControlEnlace = TextEditor10
        AssociatedLabel12.cfg02_TablaLectura = "SeriesTpv"
        AssociatedLabel12.cfg03_ColumnaLectura = "Serie"
        AssociatedLabel12.cfg04_ColumnaMostrar = "Descripcion"

        SerieNuevoClienteMto.Cfg01_ControlEnlace = TextEditor10
        SerieNuevoClienteMto.Cfg02_FormMto = GetType(SeriesTpvForm)


        'Configuraciones de los buscadores de impresoras

        SearchButton6.Cfg01_ControlEnlace = NumericEditor2
        ' Printer lookups in this group list Codigo and Nombre with no filter, so the whole
        ' Impresoras table is offered. Each search pairs with a label in the reading section and a
        ' PrinterForm button in the maintenance section.
        SearchButton6.Cfg02_TablaSQL = "Impresoras"
        SearchButton6.Cfg03_ColumnasSQL = "Codigo,Nombre"

        SeriesLookupButton.Cfg01_ControlEnlace = SeriesCounterEditor
        ' SeriesLookupButton and SeriesCounterEditor are a printer lookup despite their names.
        ' SeriesNameLabel and SeriesMaintenanceButton complete the same set.
        SeriesLookupButton.Cfg02_TablaSQL = "Impresoras"
        SeriesLookupButton.Cfg03_ColumnasSQL = "Codigo,Nombre"

        SearchButton7.Cfg01_ControlEnlace = NumericEditor3
        SearchButton7.Cfg02_TablaSQL = "Impresoras"
        SearchButton7.Cfg03_ColumnasSQL = "Codigo,Nombre"

        CustomerFindButton.Cfg01_ControlEnlace = CustomerNumberEditor
        ' CustomerFindButton, CustomerCodeLabel and CustomerEditButton all serve
        ' CustomerNumberEditor as a printer picker reading Impresoras.
        CustomerFindButton.Cfg02_TablaSQL = "Impresoras"
        CustomerFindButton.Cfg03_ColumnasSQL = "Codigo,Nombre"

        RectifySearchButton.Cfg01_ControlEnlace = RectifyNumberEditor
        RectifySearchButton.Cfg02_TablaSQL = "Impresoras"
        RectifySearchButton.Cfg03_ColumnasSQL = "Codigo,Nombre"

        SearchButton5.Cfg01_ControlEnlace = NumericEditor
        SearchButton5.Cfg02_TablaSQL = "Impresoras"
        SearchButton5.Cfg03_ColumnasSQL = "Codigo,Nombre"

        SeriesSearchButton.Cfg01_ControlEnlace = SeriesNumberEditor
        ' SeriesSearchButton fills SeriesNumberEditor from Impresoras. Its maintenance button is
        ' CustomerDeleteButton, which also opens PrinterForm.
        SeriesSearchButton.Cfg02_TablaSQL = "Impresoras"
        SeriesSearchButton.Cfg03_ColumnasSQL = "Codigo,Nombre"

        SearchButton132.Cfg01_ControlEnlace = Impresora_DocumentosGestion
        ' Impresora_DocumentosGestion and Impresora_Comprobante_Tic_Aparc each get their own
        ' printer search. Their labels are ZlbImpDocumentos and SingleQuantityLabel.
        SearchButton132.Cfg02_TablaSQL = "Impresoras"
        SearchButton132.Cfg03_ColumnasSQL = "Codigo,Nombre"

        SingleQuantitySearchButton.Cfg01_ControlEnlace = Impresora_Comprobante_Tic_Aparc
        SingleQuantitySearchButton.Cfg02_TablaSQL = "Impresoras"
        SingleQuantitySearchButton.Cfg03_ColumnasSQL = "Codigo,Nombre"

        'Configuraciones de los buscadores de configuraciones de email

        SearchButton.Cfg01_ControlEnlace = Codigo_Config_Email
        ' Codigo_Config_Email is looked up in Config_ComuPDF. ZlbConfigEmail reads the same table,
        ' and MtoButton opens ComuConfigPdfForm.
        SearchButton.Cfg02_TablaSQL = "Config_ComuPDF"
        SearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"


        'Configuraciones de los buscadores de plantillasTAC

        CodigoPlantillaComSearch.Cfg01_ControlEnlace = Codigo_Plantilla_Com
        ' Codigo_Plantilla_Com reads PlantillaTAC for both its search and its label, and
        ' PlantillaTacForm is its maintenance form.
        CodigoPlantillaComSearch.Cfg02_TablaSQL = "PlantillaTAC"
        CodigoPlantillaComSearch.Cfg03_ColumnasSQL = "Codigo,Descripcion"


        'Configuraciones de los buscadores de plantillas de export

        CodigoPlantillaExportSearch.Cfg01_ControlEnlace = Codigo_Plantilla_Export_Datos
        ' Codigo_Plantilla_Export_Datos reads Config_Export for both its search and its label.
        CodigoPlantillaExportSearch.Cfg02_TablaSQL = "Config_Export"
        CodigoPlantillaExportSearch.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        'Configuraciones de los buscadores de las formas de pago

        FormaPago1Buscar.Cfg01_ControlEnlace = Forma_Pago1
        FormaPago1Buscar.Cfg02_TablaSQL = "FormasDePago"
        FormaPago1Buscar.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        FormaPago7Buscar.Cfg01_ControlEnlace = Forma_Pago2
        ' The payment-method control numbers run opposite to the editors. FormaPago7Buscar serves
        ' Forma_Pago2 and FormaPago2Buscar serves Forma_Pago7, and the labels and Mto buttons
        ' follow the same crossing. Edit these by the Forma_Pago number in Cfg01.
        FormaPago7Buscar.Cfg02_TablaSQL = "FormasDePago"
        FormaPago7Buscar.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        FormaPago6Buscar.Cfg01_ControlEnlace = Forma_Pago3
        FormaPago6Buscar.Cfg02_TablaSQL = "FormasDePago"
        FormaPago6Buscar.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        FormaPago5Buscar.Cfg01_ControlEnlace = Forma_Pago4
        FormaPago5Buscar.Cfg02_TablaSQL = "FormasDePago"
        FormaPago5Buscar.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        FormaPago4Buscar.Cfg01_ControlEnlace = Forma_Pago5
        FormaPago4Buscar.Cfg02_TablaSQL = "FormasDePago"
        FormaPago4Buscar.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        FormaPago3Buscar.Cfg01_ControlEnlace = Forma_Pago6
        FormaPago3Buscar.Cfg02_TablaSQL = "FormasDePago"
        FormaPago3Buscar.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        FormaPago2Buscar.Cfg01_ControlEnlace = Forma_Pago7
        FormaPago2Buscar.Cfg02_TablaSQL = "FormasDePago"
        FormaPago2Buscar.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        FormaPago5Search.Cfg01_ControlEnlace = Forma_Pago8
        ' FormaPago5Search serves Forma_Pago8, while FormaPago5Buscar above serves Forma_Pago4.
        ' Two controls with 5 in the name therefore fill different editors, and the Search, Label2
        ' and Button suffixes mark the Forma_Pago8 to Forma_Pago10 set.
        FormaPago5Search.Cfg02_TablaSQL = "FormasDePago"
        FormaPago5Search.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        FormaPago6Search.Cfg01_ControlEnlace = Forma_Pago9
        FormaPago6Search.Cfg02_TablaSQL = "FormasDePago"
        FormaPago6Search.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        FormaPago7Search.Cfg01_ControlEnlace = Forma_Pago10
        FormaPago7Search.Cfg02_TablaSQL = "FormasDePago"
        FormaPago7Search.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        SearchButton14.Cfg01_ControlEnlace = FormaPago_ParaErrores
        ' FormaPago_ParaErrores reads FormasDePago like the ten numbered payment editors. Its
        ' label is ZlbFpErrores and its button is MtoButton112.
        SearchButton14.Cfg02_TablaSQL = "FormasDePago"
        SearchButton14.Cfg03_ColumnasSQL = "Codigo,Descripcion"


        'Configuraciones de los buscadores de impresoras de cajon, informes, display y pedidos

        InformesSearchButton.Cfg01_ControlEnlace = Impresora_Cajon
        ' The names in this printer group are shifted by one. InformesSearchButton serves
        ' Impresora_Cajon, DisplaySearchButton serves Impresora_Informes, PedidosSearchButton
        ' serves Impresora_Display and ImpresoraSearchButton serves Impresora_Pedidos_Almacen, and
        ' the labels and buttons below shift the same way.
        InformesSearchButton.Cfg02_TablaSQL = "Impresoras"
        InformesSearchButton.Cfg03_ColumnasSQL = "Codigo,Nombre"

        DisplaySearchButton.Cfg01_ControlEnlace = Impresora_Informes
        DisplaySearchButton.Cfg02_TablaSQL = "Impresoras"
        DisplaySearchButton.Cfg03_ColumnasSQL = "Codigo,Nombre"

        PedidosSearchButton.Cfg01_ControlEnlace = Impresora_Display
        PedidosSearchButton.Cfg02_TablaSQL = "Impresoras"
        PedidosSearchButton.Cfg03_ColumnasSQL = "Codigo,Nombre"

        ImpresoraSearchButton.Cfg01_ControlEnlace = Impresora_Pedidos_Almacen
        ImpresoraSearchButton.Cfg02_TablaSQL = "Impresoras"
        ImpresoraSearchButton.Cfg03_ColumnasSQL = "Codigo,Nombre"


        'Configuraciones de los buscadores de perfiles plus

        PerfilBuscar.Cfg01_ControlEnlace = Perfil_Plus
        ' Perfil_Plus has a search and a label but is given no maintenance button in this method.
        ' The same holds for MaxiPantalla_Defecto, Codigo_Segunda_Pantalla and Perfil_SuTurno.
        PerfilBuscar.Cfg02_TablaSQL = "Perfiles_Terminal"
        PerfilBuscar.Cfg03_ColumnasSQL = "Codigo,Descripcion"


        'Configuraciones de los buscadores de camareros

        TipoPrecioBuscar.Cfg01_ControlEnlace = Camarero_Defecto
        ' TipoPrecioBuscar fills Camarero_Defecto from Camareros and shows Nombre rather than
        ' Descripcion. Its label TipoPrecioLabel uses the same pair of columns.
        TipoPrecioBuscar.Cfg02_TablaSQL = "Camareros"
        TipoPrecioBuscar.Cfg03_ColumnasSQL = "Codigo,Nombre"


        'Configuraciones de los buscadores de salones

        SearchButton8.Cfg01_ControlEnlace = Salon_Defecto
        ' Salon_Defecto and the five Salon_Utilizable editors all read Salones unfiltered. Nothing
        ' here stops the same salon code from being chosen in several of them.
        SearchButton8.Cfg02_TablaSQL = "Salones"
        SearchButton8.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        SearchButton13.Cfg01_ControlEnlace = Salon_Utilizable1
        ' The search-button numbers count down as the editor numbers count up: SearchButton13
        ' serves Salon_Utilizable1 and SearchButton9 serves Salon_Utilizable5. AssociatedLabel11
        ' to AssociatedLabel7 and MtoButton11 to MtoButton7 follow the same order.
        SearchButton13.Cfg02_TablaSQL = "Salones"
        SearchButton13.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        SearchButton12.Cfg01_ControlEnlace = Salon_Utilizable2
        SearchButton12.Cfg02_TablaSQL = "Salones"
        SearchButton12.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        SearchButton11.Cfg01_ControlEnlace = Salon_Utilizable3
        SearchButton11.Cfg02_TablaSQL = "Salones"
        SearchButton11.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        SearchButton10.Cfg01_ControlEnlace = Salon_Utilizable4
        SearchButton10.Cfg02_TablaSQL = "Salones"
        SearchButton10.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        SearchButton9.Cfg01_ControlEnlace = Salon_Utilizable5
        SearchButton9.Cfg02_TablaSQL = "Salones"
        SearchButton9.Cfg03_ColumnasSQL = "Codigo,Descripcion"


        'Configuraciones de los buscadores de perfiles de color tpv

        SalonSearchButton.Cfg01_ControlEnlace = Perfil_ColoresTPV
        ' SalonSearchButton fills Perfil_ColoresTPV from ColoresTPV. Its label SalonLinkedLabel
        ' and its button SalonMtoButton open ColorSettingsForm.
        SalonSearchButton.Cfg02_TablaSQL = "ColoresTPV"
        SalonSearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"


        'Configuraciones de los buscadores de las maxipantallas

        DescuentoBuscar.Cfg01_ControlEnlace = MaxiPantalla_Defecto
        ' DescuentoBuscar and DescuentoLabel serve MaxiPantalla_Defecto from
        ' MaxiPantalla_Cabecera. They are not tied to any discount editor.
        DescuentoBuscar.Cfg02_TablaSQL = "MaxiPantalla_Cabecera"
        DescuentoBuscar.Cfg03_ColumnasSQL = "Codigo,Descripcion"


        'Configuraciones del buscador de departamentos
        TipoAgrupacionSearch.Cfg01_ControlEnlace = Depar_Defecto_Suplementos
        ' Depar_Defecto_Suplementos reads Departamentos, and its maintenance button opens
        ' DepartmentEditorForm.
        TipoAgrupacionSearch.Cfg02_TablaSQL = "Departamentos"
        TipoAgrupacionSearch.Cfg03_ColumnasSQL = "Codigo,Descripcion"


        'Configuraciones de los buscadores de la segunda pantalla

        SegundaPantallaBuscar.Cfg01_ControlEnlace = Codigo_Segunda_Pantalla
        ' Codigo_Segunda_Pantalla reads SegundaPantallaCabecera. PantallaLinkedLabel is its label,
        ' while PantallaMtoButton serves a printer editor instead.
        SegundaPantallaBuscar.Cfg02_TablaSQL = "SegundaPantallaCabecera"
        SegundaPantallaBuscar.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        'Configuraciones de los buscadores de series albaranes grandes

        SerieBuscar.Cfg01_ControlEnlace = Serie_Albaranes
        ' Serie_Albaranes reads the Series table, not SeriesTpv, and its filter checks only
        ' Serie_Inactiva, so series of every Tipo_Documento are offered. Its text is forced to
        ' upper case further down.
        SerieBuscar.Cfg02_TablaSQL = "Series"
        SerieBuscar.Cfg03_ColumnasSQL = "Serie,Descripcion"
        SerieBuscar.Cfg04_WhereSQL = "Serie_Inactiva = 'False'"

        SearchButton3.Cfg01_ControlEnlace = Perfil_SuTurno
        ' Config_SuTurno is keyed by Perfil, not Codigo. The label AssociatedLabel2 also reads
        ' Perfil, so the search's first column and the label's key column must stay the same.
        SearchButton3.Cfg02_TablaSQL = "Config_SuTurno"
        SearchButton3.Cfg03_ColumnasSQL = "Perfil,Descripcion"

        SearchButton4.Cfg01_ControlEnlace = Forma_Pago_Directo_Tarjeta
        ' Forma_Pago_Directo_Tarjeta is a payment-method editor outside the numbered set. Its
        ' label is AssociatedLabel3 and its button is MtoButton2.
        SearchButton4.Cfg02_TablaSQL = "FormasDePago"
        SearchButton4.Cfg03_ColumnasSQL = "Codigo,Descripcion"


        'Configuraciones de las lecturas

        AssociatedLabel.Cfg01_ControlEnlace = TerminalMasterCaja
        ' Each label in this section names an editor, a table, the column to match the editor's
        ' value against, and the column to display. The table must match the one its search button
        ' queries, or a picked code may not be found.
        AssociatedLabel.cfg02_TablaLectura = "Terminales"
        AssociatedLabel.cfg03_ColumnaLectura = "Codigo"
        AssociatedLabel.cfg04_ColumnaMostrar = "Descripcion"

        CodigoLocalLabel.Cfg01_ControlEnlace = Codigo_Local
        ' Codigo_Local's label reads Locales by Codigo, mirroring CodigoLocalBuscar.
        CodigoLocalLabel.cfg02_TablaLectura = "Locales"
        CodigoLocalLabel.cfg03_ColumnaLectura = "Codigo"
        CodigoLocalLabel.cfg04_ColumnaMostrar = "Descripcion"

        AlmacenSalidaLabel.Cfg01_ControlEnlace = Almacen_Salida
        AlmacenSalidaLabel.cfg02_TablaLectura = "Almacenes"
        AlmacenSalidaLabel.cfg03_ColumnaLectura = "Codigo"
        AlmacenSalidaLabel.cfg04_ColumnaMostrar = "Descripcion"

        ComandasLinkedLabel.Cfg01_ControlEnlace = Almacen_Salida_Comandas_Externas
        ComandasLinkedLabel.cfg02_TablaLectura = "Almacenes"
        ComandasLinkedLabel.cfg03_ColumnaLectura = "Codigo"
        ComandasLinkedLabel.cfg04_ColumnaMostrar = "Descripcion"

        MotivoRegularizacionLabel.Cfg01_ControlEnlace = Motivo_Regularizacion
        MotivoRegularizacionLabel.cfg02_TablaLectura = "MotivosDeTraspaso"
        MotivoRegularizacionLabel.cfg03_ColumnaLectura = "Codigo"
        MotivoRegularizacionLabel.cfg04_ColumnaMostrar = "Descripcion"

        CodigoComunicacionesLabel.Cfg01_ControlEnlace = Codigo_Comunicaciones
        CodigoComunicacionesLabel.cfg02_TablaLectura = "ComuConfig"
        CodigoComunicacionesLabel.cfg03_ColumnaLectura = "Codigo"
        CodigoComunicacionesLabel.cfg04_ColumnaMostrar = "Descripcion"

        zlbl_ComuTerm.Cfg01_ControlEnlace = Codigo_TerminalComunicaciones
        ' zlbl_ComuTerm shows the description for Codigo_TerminalComunicaciones from
        ' Config_ComuTerm.
        zlbl_ComuTerm.cfg02_TablaLectura = "Config_ComuTerm"
        zlbl_ComuTerm.cfg03_ColumnaLectura = "Codigo"
        zlbl_ComuTerm.cfg04_ColumnaMostrar = "Descripcion"

        AssociatedLabel5.Cfg01_ControlEnlace = NumericEditor2
        ' The printer labels that follow all read Impresoras by Codigo and show Nombre, one for
        ' each printer editor configured in the search section.
        AssociatedLabel5.cfg02_TablaLectura = "Impresoras"
        AssociatedLabel5.cfg03_ColumnaLectura = "Codigo"
        AssociatedLabel5.cfg04_ColumnaMostrar = "Nombre"

        SeriesNameLabel.Cfg01_ControlEnlace = SeriesCounterEditor
        SeriesNameLabel.cfg02_TablaLectura = "Impresoras"
        SeriesNameLabel.cfg03_ColumnaLectura = "Codigo"
        SeriesNameLabel.cfg04_ColumnaMostrar = "Nombre"

        ZlbImpre4.Cfg01_ControlEnlace = NumericEditor3
        ZlbImpre4.cfg02_TablaLectura = "Impresoras"
        ZlbImpre4.cfg03_ColumnaLectura = "Codigo"
        ZlbImpre4.cfg04_ColumnaMostrar = "Nombre"

        CustomerCodeLabel.Cfg01_ControlEnlace = CustomerNumberEditor
        CustomerCodeLabel.cfg02_TablaLectura = "Impresoras"
        CustomerCodeLabel.cfg03_ColumnaLectura = "Codigo"
        CustomerCodeLabel.cfg04_ColumnaMostrar = "Nombre"

        ZlbImpre3.Cfg01_ControlEnlace = RectifyNumberEditor
        ZlbImpre3.cfg02_TablaLectura = "Impresoras"
        ZlbImpre3.cfg03_ColumnaLectura = "Codigo"
        ZlbImpre3.cfg04_ColumnaMostrar = "Nombre"

        AssociatedLabel4.Cfg01_ControlEnlace = NumericEditor
        AssociatedLabel4.cfg02_TablaLectura = "Impresoras"
        AssociatedLabel4.cfg03_ColumnaLectura = "Codigo"
        AssociatedLabel4.cfg04_ColumnaMostrar = "Nombre"

        SeriesLabel.Cfg01_ControlEnlace = SeriesNumberEditor
        SeriesLabel.cfg02_TablaLectura = "Impresoras"
        SeriesLabel.cfg03_ColumnaLectura = "Codigo"
        SeriesLabel.cfg04_ColumnaMostrar = "Nombre"

        ZlbImpDocumentos.Cfg01_ControlEnlace = Impresora_DocumentosGestion
        ZlbImpDocumentos.cfg02_TablaLectura = "Impresoras"
        ZlbImpDocumentos.cfg03_ColumnaLectura = "Codigo"
        ZlbImpDocumentos.cfg04_ColumnaMostrar = "Nombre"

        SingleQuantityLabel.Cfg01_ControlEnlace = Impresora_Comprobante_Tic_Aparc
        SingleQuantityLabel.cfg02_TablaLectura = "Impresoras"
        SingleQuantityLabel.cfg03_ColumnaLectura = "Codigo"
        SingleQuantityLabel.cfg04_ColumnaMostrar = "Nombre"

        'Configuraciones de las lecturas de las configuraciones de email

        ZlbConfigEmail.Cfg01_ControlEnlace = Codigo_Config_Email
        ' ZlbConfigEmail reads Config_ComuPDF, the same table as SearchButton.
        ZlbConfigEmail.cfg02_TablaLectura = "Config_ComuPDF"
        ZlbConfigEmail.cfg03_ColumnaLectura = "Codigo"
        ZlbConfigEmail.cfg04_ColumnaMostrar = "Descripcion"


        'Configuraciones de las lecturas de las plantillasTAC

        CodigoPlantillaComLabel.Cfg01_ControlEnlace = Codigo_Plantilla_Com
        ' The PlantillaTAC label keys on Codigo, the first column its search lists.
        CodigoPlantillaComLabel.cfg02_TablaLectura = "PlantillaTAC"
        CodigoPlantillaComLabel.cfg03_ColumnaLectura = "Codigo"
        CodigoPlantillaComLabel.cfg04_ColumnaMostrar = "Descripcion"


        'Configuraciones de las lecturas de las plantillas de export

        CodigoPlantillaExportLabel.Cfg01_ControlEnlace = Codigo_Plantilla_Export_Datos
        ' The Config_Export label matches the CodigoPlantillaExportSearch settings.
        CodigoPlantillaExportLabel.cfg02_TablaLectura = "Config_Export"
        CodigoPlantillaExportLabel.cfg03_ColumnaLectura = "Codigo"
        CodigoPlantillaExportLabel.cfg04_ColumnaMostrar = "Descripcion"

        'Configuraciones de las lecturas de las formas de pago

        FormaPago1Label.Cfg01_ControlEnlace = Forma_Pago1
        ' Payment-method labels read FormasDePago by Codigo. Their names cross the editor numbers
        ' just as the searches do.
        FormaPago1Label.cfg02_TablaLectura = "FormasDePago"
        FormaPago1Label.cfg03_ColumnaLectura = "Codigo"
        FormaPago1Label.cfg04_ColumnaMostrar = "Descripcion"

        FormaPago7Label.Cfg01_ControlEnlace = Forma_Pago2
        FormaPago7Label.cfg02_TablaLectura = "FormasDePago"
        FormaPago7Label.cfg03_ColumnaLectura = "Codigo"
        FormaPago7Label.cfg04_ColumnaMostrar = "Descripcion"

        FormaPago6Label.Cfg01_ControlEnlace = Forma_Pago3
        FormaPago6Label.cfg02_TablaLectura = "FormasDePago"
        FormaPago6Label.cfg03_ColumnaLectura = "Codigo"
        FormaPago6Label.cfg04_ColumnaMostrar = "Descripcion"

        FormaPago5Label.Cfg01_ControlEnlace = Forma_Pago4
        FormaPago5Label.cfg02_TablaLectura = "FormasDePago"
        FormaPago5Label.cfg03_ColumnaLectura = "Codigo"
        FormaPago5Label.cfg04_ColumnaMostrar = "Descripcion"

        FormaPago4Label.Cfg01_ControlEnlace = Forma_Pago5
        FormaPago4Label.cfg02_TablaLectura = "FormasDePago"
        FormaPago4Label.cfg03_ColumnaLectura = "Codigo"
        FormaPago4Label.cfg04_ColumnaMostrar = "Descripcion"

        FormaPago3Label.Cfg01_ControlEnlace = Forma_Pago6
        FormaPago3Label.cfg02_TablaLectura = "FormasDePago"
        FormaPago3Label.cfg03_ColumnaLectura = "Codigo"
        FormaPago3Label.cfg04_ColumnaMostrar = "Descripcion"

        FormaPago2Label.Cfg01_ControlEnlace = Forma_Pago7
        FormaPago2Label.cfg02_TablaLectura = "FormasDePago"
        FormaPago2Label.cfg03_ColumnaLectura = "Codigo"
        FormaPago2Label.cfg04_ColumnaMostrar = "Descripcion"

        FormaPago5Label2.Cfg01_ControlEnlace = Forma_Pago8
        FormaPago5Label2.cfg02_TablaLectura = "FormasDePago"
        FormaPago5Label2.cfg03_ColumnaLectura = "Codigo"
        FormaPago5Label2.cfg04_ColumnaMostrar = "Descripcion"

        FormaPago6Label2.Cfg01_ControlEnlace = Forma_Pago9
        FormaPago6Label2.cfg02_TablaLectura = "FormasDePago"
        FormaPago6Label2.cfg03_ColumnaLectura = "Codigo"
        FormaPago6Label2.cfg04_ColumnaMostrar = "Descripcion"

        FormaPago7Label2.Cfg01_ControlEnlace = Forma_Pago10
        FormaPago7Label2.cfg02_TablaLectura = "FormasDePago"
        FormaPago7Label2.cfg03_ColumnaLectura = "Codigo"
        FormaPago7Label2.cfg04_ColumnaMostrar = "Descripcion"

        ZlbFpErrores.Cfg01_ControlEnlace = FormaPago_ParaErrores
        ZlbFpErrores.cfg02_TablaLectura = "FormasDePago"
        ZlbFpErrores.cfg03_ColumnaLectura = "Codigo"
        ZlbFpErrores.cfg04_ColumnaMostrar = "Descripcion"


        'Configuraciones de las lecturas de impresoras de cajón, informes, display y pedidos

        ZlbCajon.Cfg01_ControlEnlace = Impresora_Cajon
        ' ZlbCajon is the label for Impresora_Cajon. The next three labels shift names against
        ' their editors in the same way as the printer searches.
        ZlbCajon.cfg02_TablaLectura = "Impresoras"
        ZlbCajon.cfg03_ColumnaLectura = "Codigo"
        ZlbCajon.cfg04_ColumnaMostrar = "Nombre"

        DisplayLinkedLabel.Cfg01_ControlEnlace = Impresora_Informes
        DisplayLinkedLabel.cfg02_TablaLectura = "Impresoras"
        DisplayLinkedLabel.cfg03_ColumnaLectura = "Codigo"
        DisplayLinkedLabel.cfg04_ColumnaMostrar = "Nombre"

        ImpresoraLinkedLabel.Cfg01_ControlEnlace = Impresora_Display
        ImpresoraLinkedLabel.cfg02_TablaLectura = "Impresoras"
        ImpresoraLinkedLabel.cfg03_ColumnaLectura = "Codigo"
        ImpresoraLinkedLabel.cfg04_ColumnaMostrar = "Nombre"

        PedidosLinkedLabel.Cfg01_ControlEnlace = Impresora_Pedidos_Almacen
        PedidosLinkedLabel.cfg02_TablaLectura = "Impresoras"
        PedidosLinkedLabel.cfg03_ColumnaLectura = "Codigo"
        PedidosLinkedLabel.cfg04_ColumnaMostrar = "Nombre"


        'Configuraciones de las lecturas de los perfiles plus

        PerfilLabel.Cfg01_ControlEnlace = Perfil_Plus
        ' PerfilLabel shows the Perfiles_Terminal description for Perfil_Plus.
        PerfilLabel.cfg02_TablaLectura = "Perfiles_Terminal"
        PerfilLabel.cfg03_ColumnaLectura = "Codigo"
        PerfilLabel.cfg04_ColumnaMostrar = "Descripcion"


        'Configuraciones de las lecturas de camareros

        TipoPrecioLabel.Cfg01_ControlEnlace = Camarero_Defecto
        ' TipoPrecioLabel shows the waiter's Nombre for Camarero_Defecto.
        TipoPrecioLabel.cfg02_TablaLectura = "Camareros"
        TipoPrecioLabel.cfg03_ColumnaLectura = "Codigo"
        TipoPrecioLabel.cfg04_ColumnaMostrar = "Nombre"


        'Configuraciones de las lecturas de los salones

        AssociatedLabel6.Cfg01_ControlEnlace = Salon_Defecto
        ' AssociatedLabel6 serves Salon_Defecto, and AssociatedLabel11 down to AssociatedLabel7
        ' serve Salon_Utilizable1 to Salon_Utilizable5.
        AssociatedLabel6.cfg02_TablaLectura = "Salones"
        AssociatedLabel6.cfg03_ColumnaLectura = "Codigo"
        AssociatedLabel6.cfg04_ColumnaMostrar = "Descripcion"

        AssociatedLabel11.Cfg01_ControlEnlace = Salon_Utilizable1
        AssociatedLabel11.cfg02_TablaLectura = "Salones"
        AssociatedLabel11.cfg03_ColumnaLectura = "Codigo"
        AssociatedLabel11.cfg04_ColumnaMostrar = "Descripcion"

        AssociatedLabel10.Cfg01_ControlEnlace = Salon_Utilizable2
        AssociatedLabel10.cfg02_TablaLectura = "Salones"
        AssociatedLabel10.cfg03_ColumnaLectura = "Codigo"
        AssociatedLabel10.cfg04_ColumnaMostrar = "Descripcion"

        AssociatedLabel9.Cfg01_ControlEnlace = Salon_Utilizable3
        AssociatedLabel9.cfg02_TablaLectura = "Salones"
        AssociatedLabel9.cfg03_ColumnaLectura = "Codigo"
        AssociatedLabel9.cfg04_ColumnaMostrar = "Descripcion"

        AssociatedLabel8.Cfg01_ControlEnlace = Salon_Utilizable4
        AssociatedLabel8.cfg02_TablaLectura = "Salones"
        AssociatedLabel8.cfg03_ColumnaLectura = "Codigo"
        AssociatedLabel8.cfg04_ColumnaMostrar = "Descripcion"

        AssociatedLabel7.Cfg01_ControlEnlace = Salon_Utilizable5
        AssociatedLabel7.cfg02_TablaLectura = "Salones"
        AssociatedLabel7.cfg03_ColumnaLectura = "Codigo"
        AssociatedLabel7.cfg04_ColumnaMostrar = "Descripcion"


        'Configuraciones de las lecturas de los perfiles de color tpv

        SalonLinkedLabel.Cfg01_ControlEnlace = Perfil_ColoresTPV
        ' SalonLinkedLabel reads ColoresTPV for Perfil_ColoresTPV.
        SalonLinkedLabel.cfg02_TablaLectura = "ColoresTPV"
        SalonLinkedLabel.cfg03_ColumnaLectura = "Codigo"
        SalonLinkedLabel.cfg04_ColumnaMostrar = "Descripcion"


        'Configuraciones de las lecturas de las maxipantallas

        DescuentoLabel.Cfg01_ControlEnlace = MaxiPantalla_Defecto
        ' DescuentoLabel reads MaxiPantalla_Cabecera for MaxiPantalla_Defecto.
        DescuentoLabel.cfg02_TablaLectura = "MaxiPantalla_Cabecera"
        DescuentoLabel.cfg03_ColumnaLectura = "Codigo"
        DescuentoLabel.cfg04_ColumnaMostrar = "Descripcion"


        'Configuraciones de las lecturas de los departamentos

        TipoAgrupacionLabel.Cfg01_ControlEnlace = Depar_Defecto_Suplementos
        ' TipoAgrupacionLabel reads Departamentos for Depar_Defecto_Suplementos.
        TipoAgrupacionLabel.cfg02_TablaLectura = "Departamentos"
        TipoAgrupacionLabel.cfg03_ColumnaLectura = "Codigo"
        TipoAgrupacionLabel.cfg04_ColumnaMostrar = "Descripcion"


        'Configuraciones de las lecturas de las segundas pantallas

        PantallaLinkedLabel.Cfg01_ControlEnlace = Codigo_Segunda_Pantalla
        ' PantallaLinkedLabel reads SegundaPantallaCabecera.
        PantallaLinkedLabel.cfg02_TablaLectura = "SegundaPantallaCabecera"
        PantallaLinkedLabel.cfg03_ColumnaLectura = "Codigo"
        PantallaLinkedLabel.cfg04_ColumnaMostrar = "Descripcion"


        'Configuraciones de las lecturas de las series de albaranes grandes

        AssociatedLabel13.Cfg01_ControlEnlace = Serie_Albaranes
        ' This label reads Series by Serie, the same table and key column SerieBuscar uses.
        AssociatedLabel13.cfg02_TablaLectura = "Series"
        AssociatedLabel13.cfg03_ColumnaLectura = "Serie"
        AssociatedLabel13.cfg04_ColumnaMostrar = "Descripcion"


        'Configuraciones de las lecturas de Su Turno

        AssociatedLabel2.Cfg01_ControlEnlace = Perfil_SuTurno
        AssociatedLabel2.cfg02_TablaLectura = "Config_SuTurno"
        ' The label keys on Perfil to match the Config_SuTurno search.
        AssociatedLabel2.cfg03_ColumnaLectura = "Perfil"
        AssociatedLabel2.cfg04_ColumnaMostrar = "Descripcion"

        AssociatedLabel3.Cfg01_ControlEnlace = Forma_Pago_Directo_Tarjeta
        ' AssociatedLabel3 reads FormasDePago for Forma_Pago_Directo_Tarjeta.
        AssociatedLabel3.cfg02_TablaLectura = "FormasDePago"
        AssociatedLabel3.cfg03_ColumnaLectura = "Codigo"
        AssociatedLabel3.cfg04_ColumnaMostrar = "Descripcion"

        'Configuraciones de los mantenimientos

        CodigoLocalMto.Cfg01_ControlEnlace = Codigo_Local
        ' Each maintenance button here stores only a form Type next to its editor. The form chosen
        ' tracks the table the editor's search reads, such as LocalesForm for Locales.
        CodigoLocalMto.Cfg02_FormMto = GetType(LocalesForm)

        AlmacenSalidaMto.Cfg01_ControlEnlace = Almacen_Salida
        ' Both warehouse editors get WarehouseMaintenanceForm.
        AlmacenSalidaMto.Cfg02_FormMto = GetType(WarehouseMaintenanceForm)

        ComandasMtoButton.Cfg01_ControlEnlace = Almacen_Salida_Comandas_Externas
        ComandasMtoButton.Cfg02_FormMto = GetType(WarehouseMaintenanceForm)

        MotivoRegularizacionButton.Cfg01_ControlEnlace = Motivo_Regularizacion
        ' Motivo_Regularizacion opens TransferReasonForm.
        MotivoRegularizacionButton.Cfg02_FormMto = GetType(TransferReasonForm)

        CodigoComunicacionesButton.Cfg01_ControlEnlace = Codigo_Comunicaciones
        ' The two communications editors get different forms, matching their different tables.
        CodigoComunicacionesButton.Cfg02_FormMto = GetType(ComuConfigForm)

        ComuTermButton.Cfg01_ControlEnlace = Codigo_TerminalComunicaciones
        ComuTermButton.Cfg02_FormMto = GetType(ComuConfigTermForm)

        MtoButton4.Cfg01_ControlEnlace = NumericEditor2
        ' Every editor fed from Impresoras gets PrinterForm.
        MtoButton4.Cfg02_FormMto = GetType(PrinterForm)

        SeriesMaintenanceButton.Cfg01_ControlEnlace = SeriesCounterEditor
        SeriesMaintenanceButton.Cfg02_FormMto = GetType(PrinterForm)

        MtoButton5.Cfg01_ControlEnlace = NumericEditor3
        MtoButton5.Cfg02_FormMto = GetType(PrinterForm)

        CustomerEditButton.Cfg01_ControlEnlace = CustomerNumberEditor
        CustomerEditButton.Cfg02_FormMto = GetType(PrinterForm)

        RectifyMaintenanceButton.Cfg01_ControlEnlace = RectifyNumberEditor
        RectifyMaintenanceButton.Cfg02_FormMto = GetType(PrinterForm)

        MtoButton3.Cfg01_ControlEnlace = NumericEditor
        MtoButton3.Cfg02_FormMto = GetType(PrinterForm)

        CustomerDeleteButton.Cfg01_ControlEnlace = SeriesNumberEditor
        ' CustomerDeleteButton is the PrinterForm button for SeriesNumberEditor.
        CustomerDeleteButton.Cfg02_FormMto = GetType(PrinterForm)

        MtoButton92.Cfg01_ControlEnlace = Impresora_DocumentosGestion
        MtoButton92.Cfg02_FormMto = GetType(PrinterForm)

        SingleQuantityMtoButton.Cfg01_ControlEnlace = Impresora_Comprobante_Tic_Aparc
        SingleQuantityMtoButton.Cfg02_FormMto = GetType(PrinterForm)

        MtoButton.Cfg01_ControlEnlace = Codigo_Config_Email
        ' Codigo_Config_Email opens ComuConfigPdfForm, matching its Config_ComuPDF table.
        MtoButton.Cfg02_FormMto = GetType(ComuConfigPdfForm)

        CodigoPlantillaComButton.Cfg01_ControlEnlace = Codigo_Plantilla_Com
        ' Codigo_Plantilla_Com opens PlantillaTacForm.
        CodigoPlantillaComButton.Cfg02_FormMto = GetType(PlantillaTacForm)

        CodigoPlantillaExportButton.Cfg01_ControlEnlace = Codigo_Plantilla_Export_Datos
        CodigoPlantillaExportButton.Cfg02_FormMto = GetType(ArticleForm)

        FormaPago1Mto.Cfg01_ControlEnlace = Forma_Pago1
        ' All payment-method editors, including FormaPago_ParaErrores and
        ' Forma_Pago_Directo_Tarjeta, open FormasDePagoForm.
        FormaPago1Mto.Cfg02_FormMto = GetType(FormasDePagoForm)

        FormaPago7Mto.Cfg01_ControlEnlace = Forma_Pago2
        FormaPago7Mto.Cfg02_FormMto = GetType(FormasDePagoForm)

        FormaPago6Mto.Cfg01_ControlEnlace = Forma_Pago3
        FormaPago6Mto.Cfg02_FormMto = GetType(FormasDePagoForm)

        FormaPago5Mto.Cfg01_ControlEnlace = Forma_Pago4
        FormaPago5Mto.Cfg02_FormMto = GetType(FormasDePagoForm)

        FormaPago4Mto.Cfg01_ControlEnlace = Forma_Pago5
        FormaPago4Mto.Cfg02_FormMto = GetType(FormasDePagoForm)

        FormaPago3Mto.Cfg01_ControlEnlace = Forma_Pago6
        FormaPago3Mto.Cfg02_FormMto = GetType(FormasDePagoForm)

        FormaPago2Mto.Cfg01_ControlEnlace = Forma_Pago7
        FormaPago2Mto.Cfg02_FormMto = GetType(FormasDePagoForm)

        FormaPago5Button.Cfg01_ControlEnlace = Forma_Pago8
        FormaPago5Button.Cfg02_FormMto = GetType(FormasDePagoForm)

        FormaPago6Button.Cfg01_ControlEnlace = Forma_Pago9
        FormaPago6Button.Cfg02_FormMto = GetType(FormasDePagoForm)

        FormaPago7Button.Cfg01_ControlEnlace = Forma_Pago10
        FormaPago7Button.Cfg02_FormMto = GetType(FormasDePagoForm)

        MtoButton112.Cfg01_ControlEnlace = FormaPago_ParaErrores
        MtoButton112.Cfg02_FormMto = GetType(FormasDePagoForm)

        InformesMtoButton.Cfg01_ControlEnlace = Impresora_Cajon
        ' InformesMtoButton serves Impresora_Cajon, keeping the one-place name shift of this
        ' printer group.
        InformesMtoButton.Cfg02_FormMto = GetType(PrinterForm)

        DisplayMtoButton.Cfg01_ControlEnlace = Impresora_Informes
        DisplayMtoButton.Cfg02_FormMto = GetType(PrinterForm)

        PedidosMtoButton.Cfg01_ControlEnlace = Impresora_Display
        PedidosMtoButton.Cfg02_FormMto = GetType(PrinterForm)

        PantallaMtoButton.Cfg01_ControlEnlace = Impresora_Pedidos_Almacen
        PantallaMtoButton.Cfg02_FormMto = GetType(PrinterForm)

        DescuentoMto.Cfg01_ControlEnlace = Camarero_Defecto
        DescuentoMto.Cfg02_FormMto = GetType(OptionsForm)

        MtoButton6.Cfg01_ControlEnlace = Salon_Defecto
        ' Salon_Defecto and the five usable salons all open SalonesForm.
        MtoButton6.Cfg02_FormMto = GetType(SalonesForm)

        MtoButton11.Cfg01_ControlEnlace = Salon_Utilizable1
        MtoButton11.Cfg02_FormMto = GetType(SalonesForm)

        MtoButton10.Cfg01_ControlEnlace = Salon_Utilizable2
        MtoButton10.Cfg02_FormMto = GetType(SalonesForm)

        MtoButton9.Cfg01_ControlEnlace = Salon_Utilizable3
        MtoButton9.Cfg02_FormMto = GetType(SalonesForm)

        MtoButton8.Cfg01_ControlEnlace = Salon_Utilizable4
        MtoButton8.Cfg02_FormMto = GetType(SalonesForm)

        MtoButton7.Cfg01_ControlEnlace = Salon_Utilizable5
        MtoButton7.Cfg02_FormMto = GetType(SalonesForm)

        SalonMtoButton.Cfg01_ControlEnlace = Perfil_ColoresTPV
        ' Perfil_ColoresTPV opens ColorSettingsForm.
        SalonMtoButton.Cfg02_FormMto = GetType(ColorSettingsForm)

        TipoAgrupacionButton.Cfg01_ControlEnlace = Depar_Defecto_Suplementos
        ' Depar_Defecto_Suplementos opens DepartmentEditorForm.
        TipoAgrupacionButton.Cfg02_FormMto = GetType(DepartmentEditorForm)

        MtoButton2.Cfg01_ControlEnlace = Forma_Pago_Directo_Tarjeta
        ' MtoButton2 serves Forma_Pago_Directo_Tarjeta.
        MtoButton2.Cfg02_FormMto = GetType(FormasDePagoForm)

        MtoButton102.Cfg01_ControlEnlace = Serie_Albaranes
        ' Serie_Albaranes opens SeriesConfigForm rather than SeriesTpvForm, matching its Series
        ' table.
        MtoButton102.Cfg02_FormMto = GetType(SeriesConfigForm)


        'Configuraciones de las características de los elementos del formulario

        Serie_Albaranes.CharacterCasing = CharacterCasing.Upper

        'Primer aspecto de las grids

        With Me.GridPrincipal.DisplayLayout.Bands(0)

            'Crear la columna descripcion que en el principio no existe
            If Not .Columns.Exists("Descripcion") Then .Columns.Add("Descripcion")
            ' Columns is indexed by key, so the Exists check before Add is what lets this line and
            ' the caption below run when the band starts without Descripcion. Bands(0) must
            ' already exist when this runs. Turno, Tipo_Precio and Hora_Feliz are not checked, so
            ' the band must already contain them.
            .Columns("Descripcion").Header.VisiblePosition = 3

            'Traducciones de las columnas
            .Columns("Turno").Header.Caption = Traduc(3755)
            ' Captions come from Traduc by numeric key. Descripcion gets its caption only after
            ' the column has been ensured above.
            .Columns("Descripcion").Header.Caption = Traduc(51)
            ' Tipo_Precio and Hora_Feliz get their captions only from this block.
            .Columns("Tipo_Precio").Header.Caption = Traduc(3779)
            .Columns("Hora_Feliz").Header.Caption = Traduc(3780)
        End With

    End Sub

End Class
